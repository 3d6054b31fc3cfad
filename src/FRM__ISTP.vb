Option Strict Off
Option Explicit On

Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__ISTP
Imports SytaVan.CLI__ISTP
Imports SytaVan.CLU__ISTP
Imports SytaVan.CLD__ISTP
Imports SytaVan.CLDBC__ISTP
Imports System.Windows.Forms

Imports SytaVan.CLU__CLDZ

Partial Public Class FRM__ISTP
    Inherits SytaVan.FRM__CHIL

    ''' <summary>
    ''' Starts True when the form is built; it is Public, so code outside the form can read or
    ''' change it.
    ''' </summary>
    Public bOnLoading As Boolean = True
    ''' <summary>
    ''' 1073741823 is 2^30 - 1, so the low 30 bits are set and bit 30 and the sign bit are clear.
    ''' ModuliExt_P starts with the same value.
    ''' </summary>
    Dim Moduli_P As Integer = 1073741823
    Dim ModuliExt_P As Integer = 1073741823
    ''' <summary>
    ''' Assigning Nothing to an Integer gives its default value, 0, not a null. This field and the
    ''' three below it therefore start at 0, and their properties never return Nothing.
    ''' </summary>
    Dim ModuliSup_P As Integer = Nothing
    Dim ModuliSupExt_P As Integer = Nothing
    Dim ModuliPtn_P As Integer = Nothing
    Dim ModuliPtnExt_P As Integer = Nothing

    ''' <summary>
    ''' Only the binding source is created with the form. The two CLE objects and the data set stay
    ''' Nothing until something assigns them, so any code that uses them earlier gets a null
    ''' reference.
    ''' </summary>
    Public oCleIstp As CLE__ISTP
    Public oCallParams As CLE__CLDP
    Public dsIstp As DataSet
    ''' <summary>
    ''' dcIstp exists from construction, so it can be set up before a data set is available.
    ''' </summary>
    Public dcIstp As New BindingSource

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor and the Dispose override.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' Runs the FRM__CHIL constructor first, so everything the base form sets up is ready
        ' before this class adds anything.
        MyBase.New()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only when disposing is True. On a finalizer call they may
        ' already be finalized. components is Nothing if no designer component was ever added to
        ' the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always called, whether disposing is True or False, so the base form releases its own
        ' resources on both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field, so Handles clauses follow whatever control is currently in the
    ''' field. Assigning a new control moves the handlers to it. Friend lets other code in the
    ''' assembly reach the control directly.
    ''' </summary>
    Friend WithEvents SolnonexTabPage1 As SytaVan.NTSTabPage

    ''' <summary>
    ''' No setter is exposed, so only code inside this class can change the value. With the initial
    ''' values above it returns 1073741823.
    ''' </summary>
    Public ReadOnly Property Moduli As Integer
        Get
            Return Moduli_P
        End Get
    End Property

    ''' <summary>
    ''' Returns 1073741823 unless the backing field is changed from inside the class.
    ''' </summary>
    Public ReadOnly Property ModuliExt As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property

    ''' <summary>
    ''' Returns 0, the default from the Nothing assignment, until the class changes the field. The
    ''' same holds for ModuliSupExt, ModuliPtn and ModuliPtnExt.
    ''' </summary>
    Public ReadOnly Property ModuliSup As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property

    Public ReadOnly Property ModuliSupExt As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtn As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtnExt As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property

End Class

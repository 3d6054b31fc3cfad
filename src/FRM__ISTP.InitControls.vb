' Sets up the FRM__ISTP form when it loads: toolbar button images, then caption and parameter
' setup for every filter field. The load handler runs in a fixed order: CaricaCombo, InitControls,
' Apri, clearing bOnLoading, selecting the first filter tab, then GctlSetRoules,
' disabilitaPz_Column and EspandiFiltri. InitControls brackets its work between two
' InitControlsBeginEndInit calls and ends by handing control to a script hook. Errors in either
' routine go to GestError instead of escaping the form. The one exception is toolbar images: any
' failure there is silently ignored.
Imports SytaVan.CLN__STD

Partial Public Class FRM__ISTP
    Inherits SytaVan.FRM__CHIL
    ''' <summary>
    ''' Overridable, so a derived form can replace or extend the setup. The load handler calls it
    ''' after CaricaCombo and before Apri.
    ''' </summary>
    Public Overridable Sub InitControls()
        ' Paired with the True call at the end of the method. That closing call sits outside the
        ' outer Try, so it runs even when a step in between throws. The outer Catch logs the error
        ' and lets execution continue.
        InitControlsBeginEndInit(Me, False)
        Try
            ' This inner Try swallows any exception from the image assignments without logging it.
            ' If one image line fails, the lines after it are skipped, but caption setup below
            ' still runs.
            Try
                ' Each glyph path is oApp.ChildImageDir joined with a backslash and a file name.
                ' For example, a ChildImageDir of "Images" gives "Images\new.gif". A trailing
                ' backslash in ChildImageDir would produce a doubled separator.
                tlbNuovo.GlyphPath = oApp.ChildImageDir & "\new.gif"
                tlbDuplica.GlyphPath = oApp.ChildImageDir & "\duplica.gif"
                tlbSalva.GlyphPath = oApp.ChildImageDir & "\save.gif"
                tlbRipristina.GlyphPath = oApp.ChildImageDir & "\restore.gif"
                tlbCancella.GlyphPath = oApp.ChildImageDir & "\delete.gif"
                tlbAccessi.GlyphPath = oApp.ChildImageDir & "\selez_cli.gif"
                tlbZoom.GlyphPath = oApp.ChildImageDir & "\zoom.gif"
                tlbPrimo.GlyphPath = oApp.ChildImageDir & "\movefirst.gif"
                tlbPrecedente.GlyphPath = oApp.ChildImageDir & "\moveprevious.gif"
                tlbSuccessivo.GlyphPath = oApp.ChildImageDir & "\movenext.gif"
                tlbUltimo.GlyphPath = oApp.ChildImageDir & "\movelast.gif"
                tlbGuida.GlyphPath = oApp.ChildImageDir & "\help.gif"
                tlbEsci.GlyphPath = oApp.ChildImageDir & "\exit.gif"

            Catch ex As Exception
            End Try

            ' Runs after the glyph block, whether or not that block failed.
            tlbMain.SOLNONEXSetToolTip()
            ' Edit fields take oMenu, a caption from oApp.Tr and a trailing number. Tr is given
            ' the form, a numeric key and an Italian default text. The trailing number is the same
            ' within each group of fields: 13 for values, 30 for column names, 40 for
            ' descriptions, 255 for the SQL string, the Excel fields and the relational strings.
            edPz_Sqlsql.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128662848627812500, "Stringa SQL DB SQL Server"), 0)
            edPz_xlsfile.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130465200296587004, "File Excel"), 255)
            edPz_xlsfoglio.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130465200309535280, "Foglio di lavoro Excel"), 255)
            edPz_maintab.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284872883689, "Tabella principale per codice ditta"), 15)
            edPz_Titstam.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284873040011, "Titolo "), 40)
            edPz_Nomrpt.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284873196333, "Nome File RPT"), 12)
            ' Edit field that uses a longer overload: a string "0" followed by three numbers,
            ' instead of the single number the other edit fields get. The lines after the caption
            ' setup also make it required.
            edPz_Codform.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284873352655, "Formato di Stampa"), "0", 4, 1, 9999)
            ' Value fields are configured from 15 down to 1, then the five subquery fields s1 to
            ' s5. The operator, type, column-name and description groups below follow the same
            ' order.
            edPz_Val15.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077780111376953, "Valore Campo15"), 13)
            edPz_Val14.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077780123701172, "Valore Campo14"), 13)
            edPz_Val13.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077780134423828, "Valore Campo13"), 13)
            edPz_Val12.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077780146904297, "Valore Campo12"), 13)
            edPz_Val11.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077780159462890, "Valore Campo11"), 13)
            edPz_Val10.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077780170498047, "Valore Campo0"), 13)
            edPz_Val9.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284882731975, "Valore Campo9"), 13)
            edPz_Val8.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284882888297, "Valore Campo8"), 13)
            edPz_Val7.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284883044619, "Valore Campo7"), 13)
            edPz_Val6.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284883200941, "Valore Campo6"), 13)
            edPz_Val5.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284876479095, "Valore Campo5"), 13)
            edPz_Val4.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284876635417, "Valore Campo4"), 13)
            edPz_Val3.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284876791739, "Valore Campo3"), 13)
            edPz_Val2.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284876948061, "Valore Campo2"), 13)
            edPz_Val1.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284877104383, "Valore Campo1"), 13)
            edPz_Vals1.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449677553124815, "Valore Campo 1 (subqyery)"), 13)
            edPz_Vals2.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449677825742705, "Valore Campo 2 (subqyery)"), 13)
            edPz_Vals3.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449677842413267, "Valore Campo 3 (subqyery)"), 13)
            edPz_Vals4.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449677858986169, "Valore Campo 4 (subqyery)"), 13)
            edPz_Vals5.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449677875773923, "Valore Campo 5 (subqyery)"), 13)
            ' Combo boxes receive only the translated caption, with no oMenu and no numeric
            ' argument, unlike the edit fields.
            cbPz_Op15.SOLNONEXSetParam(oApp.Tr(Me, 129077780499697265, "Operatore15"))
            cbPz_Op14.SOLNONEXSetParam(oApp.Tr(Me, 129077780484658203, "Operatore14"))
            cbPz_Op13.SOLNONEXSetParam(oApp.Tr(Me, 129077780472177734, "Operatore13"))
            cbPz_Op12.SOLNONEXSetParam(oApp.Tr(Me, 129077780461777343, "Operatore12"))
            cbPz_Op11.SOLNONEXSetParam(oApp.Tr(Me, 129077780446660156, "Operatore11"))
            cbPz_Op10.SOLNONEXSetParam(oApp.Tr(Me, 128306284883357263, "Operatore0"))
            cbPz_Op9.SOLNONEXSetParam(oApp.Tr(Me, 128306284883513585, "Operatore9"))
            cbPz_Op8.SOLNONEXSetParam(oApp.Tr(Me, 128306284883669907, "Operatore8"))
            cbPz_Op7.SOLNONEXSetParam(oApp.Tr(Me, 128306284883826229, "Operatore7"))
            cbPz_Op6.SOLNONEXSetParam(oApp.Tr(Me, 128306284883982551, "Operatore6"))
            cbPz_Op5.SOLNONEXSetParam(oApp.Tr(Me, 128306284877260705, "Operatore5"))
            cbPz_Op4.SOLNONEXSetParam(oApp.Tr(Me, 128306284877417027, "Operatore4"))
            cbPz_Op3.SOLNONEXSetParam(oApp.Tr(Me, 128306284877573349, "Operatore3"))
            cbPz_Op2.SOLNONEXSetParam(oApp.Tr(Me, 128306284877729671, "Operatore2"))
            cbPz_Op1.SOLNONEXSetParam(oApp.Tr(Me, 128306284877885993, "Operatore1"))
            cbPz_Ops1.SOLNONEXSetParam(oApp.Tr(Me, 130449678384963397, "Operatore 1 (subquery)"))
            cbPz_Ops2.SOLNONEXSetParam(oApp.Tr(Me, 130449678400120229, "Operatore 2 (subquery)"))
            cbPz_Ops3.SOLNONEXSetParam(oApp.Tr(Me, 130449678413978183, "Operatore 3 (subquery)"))
            cbPz_Ops4.SOLNONEXSetParam(oApp.Tr(Me, 130449678427982627, "Operatore 4 (subquery)"))
            cbPz_Ops5.SOLNONEXSetParam(oApp.Tr(Me, 130449678442153093, "Operatore 5 (subquery)"))
            ' Type combos, set up the same way as the operator combos above.
            cbPz_Tipo15.SOLNONEXSetParam(oApp.Tr(Me, 129077780790576172, "Tipo Campo15"))
            cbPz_Tipo14.SOLNONEXSetParam(oApp.Tr(Me, 129077780781855468, "Tipo Campo14"))
            cbPz_Tipo13.SOLNONEXSetParam(oApp.Tr(Me, 129077780773056640, "Tipo Campo13"))
            cbPz_Tipo12.SOLNONEXSetParam(oApp.Tr(Me, 129077780762890625, "Tipo Campo12"))
            cbPz_Tipo11.SOLNONEXSetParam(oApp.Tr(Me, 129077780751455078, "Tipo Campo11"))
            cbPz_Tipo10.SOLNONEXSetParam(oApp.Tr(Me, 128306284884138873, "Tipo Campo0"))
            cbPz_Tipo9.SOLNONEXSetParam(oApp.Tr(Me, 128306284884295195, "Tipo Campo9"))
            cbPz_Tipo8.SOLNONEXSetParam(oApp.Tr(Me, 128306284884451517, "Tipo Campo8"))
            cbPz_Tipo7.SOLNONEXSetParam(oApp.Tr(Me, 128306284884607839, "Tipo Campo7"))
            cbPz_Tipo6.SOLNONEXSetParam(oApp.Tr(Me, 128306284884764161, "Tipo Campo6"))
            cbPz_Tipo5.SOLNONEXSetParam(oApp.Tr(Me, 128306284878042315, "Tipo Campo5"))
            cbPz_Tipo4.SOLNONEXSetParam(oApp.Tr(Me, 128306284878198637, "Tipo Campo4"))
            cbPz_Tipo3.SOLNONEXSetParam(oApp.Tr(Me, 128306284878354959, "Tipo Campo3"))
            cbPz_Tipo2.SOLNONEXSetParam(oApp.Tr(Me, 128306284878511281, "Tipo Campo2"))
            cbPz_Tipo1.SOLNONEXSetParam(oApp.Tr(Me, 128306284878667603, "Tipo Campo1"))
            cbPz_Tipos1.SOLNONEXSetParam(oApp.Tr(Me, 130449678913333295, "Tipo Campo 1 (subquery)"))
            cbPz_Tipos2.SOLNONEXSetParam(oApp.Tr(Me, 130449678927777209, "Tipo Campo 2 (subquery)"))
            cbPz_Tipos3.SOLNONEXSetParam(oApp.Tr(Me, 130449678941117565, "Tipo Campo 3 (subquery)"))
            cbPz_Tipos4.SOLNONEXSetParam(oApp.Tr(Me, 130449678957963915, "Tipo Campo 4 (subquery)"))
            cbPz_Tipos5.SOLNONEXSetParam(oApp.Tr(Me, 130449678972759405, "Tipo Campo 5 (subquery)"))
            ' Column-name fields, each given 30.
            edPz_Column15.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077780994892578, "Nome Campo15"), 30)
            edPz_Column14.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781012968750, "Nome Campo14"), 30)
            edPz_Column13.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781026650390, "Nome Campo13"), 30)
            edPz_Column12.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781041289062, "Nome Campo12"), 30)
            edPz_Column11.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781050332031, "Nome Campo11"), 30)
            edPz_Column10.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781059687500, "Nome Campo0"), 30)
            edPz_Column9.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284885076805, "Nome Campo9"), 30)
            edPz_Column8.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284885233127, "Nome Campo8"), 30)
            edPz_Column7.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284885389449, "Nome Campo7"), 30)
            edPz_Column6.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284885545771, "Nome Campo6"), 30)
            edPz_Column5.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284878823925, "Nome Campo5"), 30)
            edPz_Column4.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284878980247, "Nome Campo4"), 30)
            edPz_Column3.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284879136569, "Nome Campo3"), 30)
            edPz_Column2.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284879292891, "Nome Campo2"), 30)
            edPz_Column1.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284879449213, "Nome Campo1"), 30)
            edPz_Columns1.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679385802609, "Nome Campo 1 (subquery)"), 30)
            edPz_Columns2.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679399484775, "Nome Campo 2 (subquery)"), 30)
            edPz_Columns3.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679413674773, "Nome Campo 3 (subquery)"), 30)
            edPz_Columns4.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679427464365, "Nome Campo 4 (subquery)"), 30)
            edPz_Columns5.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679441273489, "Nome Campo 5 (subquery)"), 30)
            ' Description fields, each given 40.
            edPz_Descam15.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781228007812, "Descrizione Campo15"), 40)
            edPz_Descam14.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781243291015, "Descrizione Campo14"), 40)
            edPz_Descam13.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781252812500, "Descrizione Campo13"), 40)
            edPz_Descam12.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781262734375, "Descrizione Campo12"), 40)
            edPz_Descam11.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781271933593, "Descrizione Campo11"), 40)
            edPz_Descam10.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 129077781282167968, "Descrizione Campo0"), 40)
            edPz_Descam9.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284886014737, "Descrizione Campo9"), 40)
            edPz_Descam8.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284886171059, "Descrizione Campo8"), 40)
            edPz_Descam7.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284886327381, "Descrizione Campo7"), 40)
            edPz_Descam6.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284886483703, "Descrizione Campo6"), 40)
            edPz_Descam5.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284879761857, "Descrizione Campo5"), 40)
            edPz_Descam4.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284879918179, "Descrizione Campo4"), 40)
            edPz_Descam3.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284880074501, "Descrizione Campo3"), 40)
            edPz_Descam2.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284880230823, "Descrizione Campo2"), 40)
            edPz_Descam1.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128306284880387145, "Descrizione Campo1"), 40)
            edPz_Descams1.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679802176019, "Descrizione Campo 1 (subquery)"), 40)
            edPz_Descams2.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679816180463, "Descrizione Campo 2 (subquery)"), 40)
            edPz_Descams3.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679830751335, "Descrizione Campo 3 (subquery)"), 40)
            edPz_Descams4.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679847890665, "Descrizione Campo 4 (subquery)"), 40)
            edPz_Descams5.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130449679862627559, "Descrizione Campo 5 (subquery)"), 40)
            ' The two relational composition strings, one for the main filters and one for the
            ' subquery filters, each given 255.
            edPz_strOprel.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 128898040302352575, "Composizione relazionale filtri ridotta"), 255)
            edPz_strOprel2.SOLNONEXSetParam(oMenu, oApp.Tr(Me, 130465186914735627, "Composizione relazionale filtri subquery"), 255)

            'File di stampa
            edPz_Codform.NTSForzaVisZoom = False
            ' Codform is made required here, after its NTSForzaVisZoom flag has been switched off
            ' on the previous line.
            edPz_Codform.SOLNONEXSetRichiesto()
            ' Titstam and xlsfile get the same "." zoom parameter. No other field in this method
            ' receives one.
            edPz_Titstam.SOLNONEXSetParamZoom(".") 'Titolo STAM
            edPz_xlsfile.SOLNONEXSetParamZoom(".")

            ' The script hook runs last, so anything it changes is applied on top of every setting
            ' above. If it throws, the error goes to GestError in the Catch below.
            SOLNONEXScriptExec("InitControls", Me, Nothing)
        Catch ex As Exception
            ' Logs through oApp.InfoError and oApp.ErrorLogFile, passing True. After this,
            ' execution continues to the closing InitControlsBeginEndInit call.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        InitControlsBeginEndInit(Me, True)
    End Sub

    ''' <summary>
    ''' Form Load handler. Because it is Overridable, a derived form can change the startup order.
    ''' If any step throws, the remaining steps are skipped and the error goes to GestError.
    ''' </summary>
    Public Overridable Sub FRM__ISTP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Loads the combo contents before InitControls sets their captions.
            CaricaCombo()
            ' Controls are configured before Apri runs, so Apri works on fully set-up fields.
            InitControls()
            ' Runs while bOnLoading has not yet been cleared by this handler. Code that checks the
            ' flag during Apri therefore does not see False.
            Apri()
            ' Cleared only after Apri returns normally. If CaricaCombo, InitControls or Apri
            ' throws, this line is skipped and the flag keeps whatever value it had.
            bOnLoading = False
            ' Index 0 selects the first filter tab. This runs after loading has finished, so the
            ' tab change happens with bOnLoading already False.
            tsFiltri.SelectedTabPageIndex = 0

            ' These three calls run only after the form is loaded and the first tab is selected.
            ' An exception in any one of them skips the calls after it.
            GctlSetRoules()
            disabilitaPz_Column()
            EspandiFiltri()

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

End Class

Imports System.Configuration

''' <summary>
''' The host menu's part: the application and the menu from the settings, then the child form
''' FRM__ISTP on the company of the settings.
''' </summary>
Public Module Esempio

    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        Dim impostazioni As Specialized.NameValueCollection = ConfigurationManager.AppSettings
        Dim strCartella As String = If(impostazioni("ServerDir"), "")
        If strCartella = "" Then strCartella = AppDomain.CurrentDomain.BaseDirectory
        Dim oApp As New CLE__APP With {
            .Ditta = impostazioni("Ditta"),
            .ConnectionString = impostazioni("ConnectionString"),
            .ServerDir = strCartella,
            .NetDir = strCartella,
            .ChildImageDir = impostazioni("ChildImageDir"),
            .ErrorLogFile = impostazioni("ErrorLogFile")}
        Dim oMenu As New CLE__MENU With {.App = oApp}
        Dim frm As New FRM__ISTP
        If frm.Init(oMenu, New CLE__CLDP, oApp.Ditta) Then Application.Run(frm)
    End Sub

End Module

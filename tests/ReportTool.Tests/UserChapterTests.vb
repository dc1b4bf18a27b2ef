''' <summary>
''' Checks the user-related chapters and the report from the Test button. It also checks that no
''' stored password, PIN or digest value reaches the HTML.
''' </summary>
Public Class UserChapterTests
    <Fact>
    Public Sub UserChaptersShowTheirRowsAndNoPasswords()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Ui.ReadyForStandIn(f)
                   Ui.ChooseChapters(f, "Credential Policy Default", "User Group", "SIP Realm")
                   Dim html As String = Ui.Generate(f, f.B_Generate_CUCM_Report)
                   ' A user group row lists its roles joined by <br>, followed by its member and
                   ' role cells.
                   Assert.Contains("<td>Standard CCM Super Users</td><td>Standard CCM Admin Users<br>Standard CCMUSER Administration</td><td>bob</td><td>CCMAdministrator</td>", html)
                   Assert.Contains("<td>End User</td><td>PIN</td><td>Relaxed PIN Policy</td><td>Yes</td>", html)
                   Assert.Contains("<td>trunk.example.com</td>", html)
                   ' Each of these strings is a credential held in the server data. None of them
                   ' may appear anywhere in the report.
                   For Each secret As String In {"AppDefault#Pw9", "UserDefault#Pw7", "738291", "Digest#Secret1", "Digest#Secret2"}
                       Assert.DoesNotContain(secret, html)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TestReportHoldsTheNodesAndVersion()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Ui.ReadyForStandIn(f)
                   ' B_Generate_Test writes a short report holding the version and the nodes'
                   ' addresses joined by <br>.
                   Dim html As String = Ui.Generate(f, f.B_Generate_Test)
                   Assert.Contains("<td>6.1.2.1000-13</td>", html)
                   Assert.Contains("<td>127.0.0.1<br>127.0.0.2</td>", html)
               End Sub)
    End Sub
End Class

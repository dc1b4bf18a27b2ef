''' <summary>
''' Checks the system chapters of the generated report, meaning which rows each chapter keeps and
''' which it leaves out. It also checks that the LDAP Directory chapter's output depends on whether
''' LDAP System ran first and found sync disabled.
''' </summary>
Public Class SystemChapterTests
    <Fact>
    Public Sub ReportHoldsSystemSecurityServiceAndClassOfControlRows()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Ui.ReadyForStandIn(f)
                   Ui.ChooseChapters(f, "DHCP Subnet", "Service Parameters", "SIP Trunk Security Profile", "Directory Lookup Dial Rules")
                   Dim html As String = Ui.Generate(f, f.B_Generate_CUCM_Report)
                   Assert.Contains("<td>10.2.10.100</td>", html)
                   Assert.Contains("<td>Cisco Tftp</td>", html)
                   ' The Service Parameters chapter shows the Cisco Tftp rows but leaves out
                   ' ClusterID.
                   Assert.DoesNotContain("<td>ClusterID</td>", html)
                   Assert.Contains("<td>SIP Trunk Digest Profile</td>", html)
                   ' Entries for the 7960 phone type must not appear in any of the chosen
                   ' chapters, while the trunk digest profile and the dial rule fields must.
                   Assert.DoesNotContain("Cisco 7960 - Standard SCCP", html)
                   Assert.Contains("<td>Total Digits to be Removed</td>", html)
                   Assert.DoesNotContain("<td>SIP_7960</td>", html)
                   ' No chosen chapter may fall back to the error note.
                   Assert.DoesNotContain("An error occured", html)
               End Sub)
    End Sub

    <Fact>
    Public Sub LdapDirectoryFollowsLdapSystemsSync()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Ui.ReadyForStandIn(f)
                   Ui.ChooseChapters(f, "LDAP Directory")
                   ' Chosen alone, LDAP Directory lists its directory server.
                   Assert.Contains("<td>dc2.example.com</td>", Ui.Generate(f, f.B_Generate_CUCM_Report))
                   Ui.ReadyForStandIn(f)
                   ' When LDAP System runs first and shows sync disabled, LDAP Directory prints a
                   ' note instead of the server rows.
                   Ui.ChooseChapters(f, "LDAP System", "LDAP Directory")
                   Dim html As String = Ui.Generate(f, f.B_Generate_CUCM_Report)
                   Assert.Contains("<td>Disabled</td>", html)
                   Assert.Contains("LDAP synchronization is not enabled", html)
                   Assert.DoesNotContain("<td>dc2.example.com</td>", html)
               End Sub)
    End Sub
End Class

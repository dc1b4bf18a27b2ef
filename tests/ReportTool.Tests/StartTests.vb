''' <summary>
''' Checks that the main window opens with its four tabs in this order and that the log box sits on
''' the Generate tab.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowStartsWithItsTabs()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Assert.Equal({"Generate", "Config", "About", "ReadMe"}, f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
                   Assert.Same(f.Generate, f.RTB_Logging.Parent)
               End Sub)
    End Sub
End Class

' Small helpers that hand log text and progress counts on to Form1, plus a GUI module that shows
' critical error boxes. The three log variants differ only in where the line break goes, so a
' caller can open an entry with LogMeAddEntry and extend it with LogMeAddToEntry.
Imports System.Web.Services.Protocols
Imports ReportTool.RIS


''' <summary>
''' Wrappers that route log and progress updates through the Shared delegate methods of Form1,
''' which reach the window that the UI thread shows.
''' </summary>
Module GUI_Funcs


    Public Sub LogMe(ByVal str As String)
        Form1.set_Logging_Text_delegate(str + vbCrLf)
    End Sub
    Public Sub LogMeAddEntry(ByVal str As String)
        Form1.set_Logging_Text_delegate(vbCrLf + str)
    End Sub
    Public Sub LogMeAddToEntry(ByVal str As String)
        Form1.set_Logging_Text_delegate(str)
    End Sub
    Public Sub SetDetailSteps(ByVal maxSteps As Int32)
        Form1.set_Detail_Steps_delegate(maxSteps, True)
    End Sub
    Public Sub SetDetailStepsText(ByVal [text] As String, Optional ByVal progress As Int32 = 0)
        Form1.set_Detail_Steps_Text_delegate([text], progress)
    End Sub
    Public Sub IncDetailSteps(ByVal str As String)
        ' Progress 1 moves the detail counter on by one step along with the new text.
        SetDetailStepsText(str, 1)
    End Sub
    Public Sub SetTotalSteps(ByVal maxSteps As Int32)
        Form1.set_Total_Steps_delegate(maxSteps, True)
    End Sub
    Public Sub IncTotalSteps(ByVal str As String)
        Form1.set_Total_Steps_Text_delegate(str, 1)
    End Sub
    Public Sub LogClear()
        ' Unlike the other helpers, this clears the control directly instead of going through a
        ' delegate method.
        Form1.RTB_Logging.Clear()
    End Sub
End Module

Module GUI
    Public Sub ErrMsg(ByVal str As String)
        MsgBox(str, MsgBoxStyle.Critical)
    End Sub
End Module

' Keeps process-wide counts of SOAP messages and bytes sent and received, and mirrors them into
' two optional labels as "sent / received". Changes to the message counters refresh the labels.
' Byte counters only add, so new byte totals appear with the next message count or reset.
Imports System.Windows.Forms

Public Class CsoapStats
    Public Shared Total_TxMsgs, Total_RxMsgs, Total_TxBytes, Total_RxBytes As Integer
    Public Shared L_TxRxMsgs, L_TxRxBytes As Label
    ''' <summary>
    ''' Runs the reset before first use. The labels are still Nothing at that point, so ShowTotals
    ''' returns without touching the UI.
    ''' </summary>
    Shared Sub New()
        DeleteCounters()
    End Sub

    Public Shared Sub DeleteCounters()
        Total_TxMsgs = 0
        Total_RxMsgs = 0
        Total_TxBytes = 0
        Total_RxBytes = 0
        ShowTotals()
    End Sub

    Public Shared Sub IncTxBytes(ByVal Tx_Bytes As Integer)
        Total_TxBytes += Tx_Bytes
    End Sub

    Public Shared Sub IncRxBytes(ByVal Rx_Bytes As Integer)
        Total_RxBytes += Rx_Bytes

    End Sub

    ''' <summary>
    ''' Shows the totals in the two labels, on the thread that owns them.
    ''' </summary>
    Private Shared Sub ShowTotals()
        If L_TxRxMsgs Is Nothing OrElse Not L_TxRxMsgs.IsHandleCreated Then Exit Sub
        L_TxRxMsgs.BeginInvoke(New MethodInvoker(Sub()
                                                      L_TxRxMsgs.Text = Total_TxMsgs & " / " & Total_RxMsgs
                                                      L_TxRxBytes.Text = Total_TxBytes & " / " & Total_RxBytes
                                                  End Sub))
    End Sub

    Public Shared Sub IncTxMsgs()
        Total_TxMsgs += 1
        ShowTotals()
    End Sub
    Public Shared Sub IncRxMsgs()
        Total_RxMsgs += 1
        ShowTotals()
    End Sub

End Class

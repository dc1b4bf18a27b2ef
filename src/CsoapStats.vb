Imports System.Windows.Forms

Public Class CsoapStats
    ''' <summary>
    ''' Integer totals: a byte count past 2,147,483,647 no longer fits.
    ''' </summary>
    Public Shared Total_TxMsgs, Total_RxMsgs, Total_TxBytes, Total_RxBytes As Integer
    Public Shared L_TxRxMsgs, L_RxRxBytes As Label
    ''' <summary>
    ''' Runs once, before any shared member is first used.
    ''' </summary>
    Shared Sub New()
        DeleteCounters()
    End Sub

    Public Shared Sub DeleteCounters()
    End Sub

    Public Shared Sub IncTxBytes(ByVal Tx_Bytes As Integer)
        Total_TxBytes += Tx_Bytes
    End Sub

    Public Shared Sub IncRxBytes(ByVal Rx_Bytes As Integer)
        Total_RxBytes += Rx_Bytes

    End Sub

    Public Shared Sub IncTxMsgs()
    End Sub
    Public Shared Sub IncRxMsgs()
    End Sub

End Class

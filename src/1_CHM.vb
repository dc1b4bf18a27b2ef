Imports System.IO
Imports System.Text
Imports NLog
Imports ReportTool.Cisco_AXL

''' <summary>
''' Shared logger for the tool. The SOAP flags start False, so message traffic is logged only after
''' a caller turns them on.
''' </summary>
Public Class CLogger
    Public Shared WriteSOAPout_Enabled As Boolean = False
    Public Shared WriteSOAPin_Enabled As Boolean = False
    Private Shared SOAPbuffer_Enabled As Boolean = False
    Private Shared SOAPbuffer As New StringBuilder(20000)
    Public Shared Info_Enabled As Boolean = True
    Public Shared logger As Logger = LogManager.GetCurrentClassLogger()

    Public Shared Sub WriteSOAPout(ByVal str As String)
        If WriteSOAPout_Enabled = False Then Exit Sub
        ' Write bypasses Info_Enabled, so SOAP tracing that is switched on still logs while Info
        ' output is off.
        Write(str)
    End Sub
    Public Shared Sub WriteSOAPin(ByVal str As String)
        If WriteSOAPin_Enabled = False Then Exit Sub
        Write(str)
    End Sub

    Public Shared Sub SOAPbufferClear()
        SOAPbuffer = New StringBuilder(20000)
    End Sub
    Public Shared Sub SOAPbufferEnable(ByVal onoff As Boolean)
        SOAPbuffer_Enabled = onoff
    End Sub
    Public Shared Sub SOAPbufferWrite2Log()
        If SOAPbuffer_Enabled = False Then Exit Sub
        logger.Error(SOAPbuffer.ToString)
    End Sub
    Public Shared Sub Exc(ByVal str As String, ByVal ex As Exception)
        ' ex must not be Nothing. Its message and stack trace are appended at error level.
        logger.Error(str & " Ex:" & ex.Message & " " & ex.StackTrace())
    End Sub
    Public Shared Sub Err(ByVal str As String)
        logger.Error(str)
    End Sub
    Public Shared Sub Info(ByVal str As String)
        If Info_Enabled = False Then Exit Sub
        logger.Info(str)
    End Sub
    Public Shared Sub Write(ByVal str As String)
        logger.Info(str)
    End Sub
    Public Shared Sub DeleteLogFile()
        Try
            ' A relative name resolves against the current directory. File.Delete does not throw
            ' when the file is absent. Other failures go to GUI.ErrMsg and are not logged.
            Dim logFile As String = "log.txt"
            File.Delete(logFile)
        Catch ex As Exception
            GUI.ErrMsg("DeleteLogFile: " & ex.Message & " " & ex.StackTrace())

        End Try
    End Sub

End Class
Public Class CobjSettings
    Public debug, checked As Boolean
End Class


Public Class CSimpleTable
    Public doc As Cdoc
    Public Nrows, row As Integer

    Public isTableClosed As Boolean
    Public col1_width, col2_width As Integer


    Sub New(ByVal caption As String, Optional ByVal width As Integer = 250, Optional ByVal col1_width As Integer = 90)
        doc = New Cdoc
        doc.openTABLE(,, width)
        doc.openCAPTION(caption)


        Me.col1_width = col1_width
        ' The second column takes the remainder: with the defaults 250 and 90 it is 160. A
        ' col1_width above width gives a negative value.
        Me.col2_width = width - col1_width
    End Sub

    Public Property html() As String
        Get
            Return ""
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    Public Sub AddHeader(ByVal title As String)
        doc.openTR_TH(,, TOCtitle:=title)
        doc.writeTHco(title, -1, 2)
        doc.closeTR()
    End Sub
    Public Sub AddRow(ByVal col1 As String, ByVal col2 As String)
        doc.writeTD(col1, col1_width)
        doc.writeTD(col2, col2_width)
        doc.closeTR()
    End Sub

    Public Sub AddRowSpan(ByVal val As String)
        doc.openTR_TD(,, )
        doc.writeTDco(val, -1, 2)
        doc.closeTR()
    End Sub

    Public Sub Close()
        doc.closeTABLE()
        isTableClosed = True
    End Sub

End Class

Public Class CTable
    Public doc As Cdoc
    Public Nrows, row As Integer

    Public Shared licensed As Boolean = True
    Public isTableClosed As Boolean
    ''' <summary>
    ''' Already HTML-encoded, so write it without further escaping. It renders as &lt; No records
    ''' found &gt; inside a norecords div.
    ''' </summary>
    Public Const strNoRecordsC As String = "<div class=""norecords"">&lt;&nbsp;No records found&nbsp;&gt;</div>"

    Sub New(ByVal Nrows As Integer, ByVal caption As String, Optional ByVal width As Integer = 500)
        doc = New Cdoc

        doc.openTABLE(,, width)
        doc.openCAPTION(caption)
    End Sub

    Public Property html() As String
        Get
            Return ""
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    Public Sub AddHeader(ByVal rowVals() As String)
        doc.openTR_TH()
        For Each val As String In rowVals
            doc.writeTH(val)

        Next
        doc.closeTR()
    End Sub
    Public Sub AddHeader(ByVal rowVals() As String, ByVal width() As Integer)
        doc.openTR_TH()
        ' width needs at least as many entries as rowVals, or the loop throws
        ' IndexOutOfRangeException.
        For i As Integer = 0 To rowVals.Length - 1
            Dim val As String = rowVals(i)
            doc.writeTH(val, width(i))
        Next
        doc.closeTR()
    End Sub

    Public Sub AddHeader(ByVal rowVals() As String, ByVal HeaderGrouping() As String)
        doc.openTR_TH()
        For Each val As String In rowVals
            doc.writeTH(val)

        Next
        doc.closeTR()
        doc.writeHeaderGroups("", HeaderGrouping)
    End Sub


    Public Sub AddRow(ByVal rowVals() As String)
        doc.openTR_TD()
        For Each val As String In rowVals
            doc.writeTD(val)

        Next
        doc.closeTR()
    End Sub

    Public Sub SubTitle(ByVal title As String)
        doc.writeLn(title, "SUBCAPTION")
    End Sub
    Public Sub AddRowSpan(ByVal val As String)
        doc.openTR_TD()
        doc.writeTDco(val, -1, doc.maxTHcols)
        doc.closeTR()
    End Sub
    ''' <summary>
    ''' Kein record for table, show this
    ''' </summary>
    Public Sub NoRecords()
        AddRowSpan(strNoRecordsC)
    End Sub

    Public Sub Close()
        doc.closeTABLE()
        isTableClosed = True
    End Sub
End Class

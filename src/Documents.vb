' Logs through NLog and builds the report HTML. Cdoc appends table markup to a buffer, and
' CSimpleTable and CTable drive it for two-column and multi-column tables. Their html text then
' goes to CHTMLfile or CHM_file as chapters. CHTMLfile gathers headers and chapters in memory and
' writes one page with a linked contents list on Save. CHM_file writes one page per chapter at
' once and builds a nested contents file, which Compile turns into a .chm, so Compile comes last.
Imports System.IO
Imports System.Text
Imports NLog
Imports ReportTool.Cisco_AXL

Public Class CLogger
    Public Shared WriteSOAPout_Enabled As Boolean = False
    Public Shared WriteSOAPin_Enabled As Boolean = False
    Private Shared SOAPbuffer_Enabled As Boolean = False
    Private Shared SOAPbuffer As New StringBuilder(20000)
    Public Shared Info_Enabled As Boolean = True
    ''' <summary>
    ''' One NLog logger named after the class; NLog's configuration decides where the Info and Error
    ''' lines go.
    ''' </summary>
    Public Shared logger As Logger = LogManager.GetCurrentClassLogger()

    ''' <summary>
    ''' SOAP text reaches the log at Info level only when the flag for its direction is on,
    ''' regardless of Info_Enabled.
    ''' </summary>
    Public Shared Sub WriteSOAPout(ByVal str As String)
        If WriteSOAPout_Enabled = False Then Exit Sub
        Write(str)
    End Sub
    Public Shared Sub WriteSOAPin(ByVal str As String)
        If WriteSOAPin_Enabled = False Then Exit Sub
        Write(str)
    End Sub

    ''' <summary>
    ''' Replaces the buffer rather than emptying it, starting again with room for 20000 characters.
    ''' </summary>
    Public Shared Sub SOAPbufferClear()
        SOAPbuffer = New StringBuilder(20000)
    End Sub
    Public Shared Sub SOAPbufferEnable(ByVal onoff As Boolean)
        SOAPbuffer_Enabled = onoff
    End Sub
    ''' <summary>
    ''' Logs the whole buffer as one Error entry while buffering is on. The buffer is not emptied
    ''' afterwards, so a second call logs the same text again.
    ''' </summary>
    Public Shared Sub SOAPbufferWrite2Log()
        If SOAPbuffer_Enabled = False Then Exit Sub
        logger.Error(SOAPbuffer.ToString)
    End Sub
    Public Shared Sub Exc(ByVal str As String, ByVal ex As Exception)
        logger.Error(str & " Ex:" & ex.Message & " " & ex.StackTrace())
    End Sub
    Public Shared Sub Err(ByVal str As String)
        logger.Error(str)
    End Sub
    Public Shared Sub Info(ByVal str As String)
        If Info_Enabled = False Then Exit Sub
        logger.Info(str)
    End Sub
    ''' <summary>
    ''' Unlike Info, writes regardless of Info_Enabled.
    ''' </summary>
    Public Shared Sub Write(ByVal str As String)
        logger.Info(str)
    End Sub
    Public Shared Sub DeleteLogFile()
        Try
            ' Resolved against the current directory. File.Delete raises no error for a missing
            ' file, so only a file it cannot remove reaches the catch and the message box.
            File.Delete("log.txt")
        Catch ex As Exception
            GUI.ErrMsg("DeleteLogFile: " & ex.Message & " " & ex.StackTrace())

        End Try
    End Sub

End Class
Public Class CobjSettings
    Public debug, checked As Boolean
End Class


''' <summary>
''' A captioned two-column table of label and value rows. The second column gets whatever the first
''' leaves of the total width: with the defaults, 250 - 90 = 160.
''' </summary>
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
        Me.col2_width = width - col1_width
    End Sub

    Public Property html() As String
        Get
            Return doc.html
        End Get
        Set(ByVal Value As String)
            doc.html = Value
        End Set
    End Property

    Public Sub AddHeader(ByVal title As String)
        ' The anchor named by the title lets links jump to this header row, whose single cell
        ' spans both columns.
        doc.openTR_TH(,, TOCtitle:=title)
        doc.writeTHco(title, -1, 2)
        doc.closeTR()
    End Sub
    Public Sub AddRow(ByVal col1 As String, ByVal col2 As String)
        doc.openTR_TD()
        doc.writeTD(col1, col1_width)
        doc.writeTD(col2, col2_width)
        doc.closeTR()
    End Sub

    Public Sub AddRowSpan(ByVal val As String)
        doc.openTR_TD(,, )
        ' A single cell spanning both columns, for a full-width note.
        doc.writeTDco(val, -1, 2)
        doc.closeTR()
    End Sub

    Public Sub Close()
        ' Appends the end tag, so it belongs before html is taken.
        doc.closeTABLE()
        isTableClosed = True
    End Sub

End Class

Public Class CTable
    Public doc As Cdoc
    Public Nrows, row As Integer

    ''' <summary>
    ''' Read once, when CTable is first used, and shared by every table in the run.
    ''' </summary>
    Public Shared licensed As Boolean = License.Licensed
    ''' <summary>
    ''' Rows an unlicensed table shows.
    ''' </summary>
    Public Const UnlicensedRowsC As Integer = 10
    Public isTableClosed As Boolean
    Public Const strNoRecordsC As String = "<div class=""norecords"">&lt;&nbsp;No records found&nbsp;&gt;</div>"

    Sub New(ByVal Nrows As Integer, ByVal caption As String, Optional ByVal width As Integer = 500)
        doc = New Cdoc

        doc.openTABLE(,, width)
        doc.openCAPTION(caption)
    End Sub

    Public Property html() As String
        Get
            Return doc.html
        End Get
        Set(ByVal Value As String)
            doc.html = Value
        End Set
    End Property
    Public Sub AddHeader(ByVal rowVals() As String)
        doc.openTR_TH()
        For Each val As String In rowVals
            doc.writeTH(val)

        Next
        doc.closeTR()
    End Sub
    ''' <summary>
    ''' widths needs at least as many entries as rowVals, or the loop fails with an index error.
    ''' </summary>
    Public Sub AddHeader(ByVal rowVals() As String, ByVal width() As Integer)
        doc.openTR_TH()
        For i As Integer = 0 To rowVals.Length - 1
            doc.writeTH(rowVals(i), width(i))
        Next
        doc.closeTR()
    End Sub

    Public Sub AddHeader(ByVal rowVals() As String, ByVal HeaderGrouping() As String)
        doc.openTR_TH()
        For Each val As String In rowVals
            doc.writeTH(val)

        Next
        doc.closeTR()
        ' The group row is appended after the column headers, so it appears below them.
        doc.writeHeaderGroups("", HeaderGrouping)
    End Sub


    Public Sub AddRow(ByVal rowVals() As String)
        ' Counts every call, including rows not shown. Unlicensed, calls 1 to 10 write rows, call
        ' 11 writes the notice instead, and calls from 12 on write nothing.
        row += 1
        If Not licensed AndAlso row > UnlicensedRowsC Then
            If row = UnlicensedRowsC + 1 Then AddRowSpan("Only the first " & UnlicensedRowsC & " rows are shown: the rest needs a licence.")
            Exit Sub
        End If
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
        ' Spans as many columns as the widest header row so far. With no header yet, maxTHcols is
        ' 0 and no colspan is written, so the cell covers one column.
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

''' <summary>
''' HTML writer behind CTable and CSimpleTable: every call appends to the text that html returns.
''' </summary>
Public Class Cdoc
    Private sb As New StringBuilder
    ''' <summary>
    ''' Widest header row seen, counting each cell's colspan. It only grows, and the full-width rows
    ''' of CTable use it.
    ''' </summary>
    Public maxTHcols As Integer
    Private THcols As Integer

    Public Property html() As String
        Get
            Return sb.ToString
        End Get
        Set(ByVal Value As String)
            ' Replaces the text; maxTHcols keeps its value.
            sb = New StringBuilder(Value)
        End Set
    End Property

    ''' <summary>
    ''' Zero or negative means no width attribute, which is why callers pass -1.
    ''' </summary>
    Private Shared Function WidthAttr(ByVal width As Integer) As String
        If width > 0 Then Return " width=""" & width & """"
        Return ""
    End Function

    Public Sub openTABLE(Optional ByVal cssClass As String = "report", Optional ByVal border As Integer = 1, Optional ByVal width As Integer = -1)
        sb.Append("<table class=""" & cssClass & """ border=""" & border & """" & WidthAttr(width) & ">" & vbCrLf)
    End Sub
    Public Sub openCAPTION(ByVal caption As String)
        sb.Append("<caption>" & caption & "</caption>" & vbCrLf)
    End Sub
    Public Sub openTR_TH(Optional ByVal cssClass As String = "", Optional ByVal align As String = "", Optional ByVal TOCtitle As String = "")
        ' Restarts the column count so that maxTHcols measures single header rows, not their sum.
        THcols = 0
        sb.Append("<tr" & IIf(cssClass = "", "", " class=""" & cssClass & """") & IIf(align = "", "", " align=""" & align & """") & ">")
        If TOCtitle <> "" Then sb.Append("<a name=""" & TOCtitle & """></a>")
    End Sub
    Public Sub openTR_TD(Optional ByVal cssClass As String = "", Optional ByVal align As String = "", Optional ByVal valign As String = "top")
        sb.Append("<tr" & IIf(cssClass = "", "", " class=""" & cssClass & """") & IIf(align = "", "", " align=""" & align & """") & " valign=""" & valign & """>")
    End Sub
    Public Sub writeTH(ByVal val As String, Optional ByVal width As Integer = -1)
        writeTHco(val, width, 1)
    End Sub
    Public Sub writeTHco(ByVal val As String, ByVal width As Integer, ByVal colspan As Integer)
        ' A colspan of 1 writes no attribute but still counts one column.
        sb.Append("<th" & WidthAttr(width) & IIf(colspan > 1, " colspan=""" & colspan & """", "") & ">" & val & "</th>")
        THcols += colspan
        If THcols > maxTHcols Then maxTHcols = THcols
    End Sub
    Public Sub writeTD(ByVal val As String, Optional ByVal width As Integer = -1)
        writeTDco(val, width, 1)
    End Sub
    Public Sub writeTDco(ByVal val As String, ByVal width As Integer, ByVal colspan As Integer)
        ' Values go in as given, without escaping, so callers pass ready HTML; strNoRecordsC
        ' relies on that.
        sb.Append("<td" & WidthAttr(width) & IIf(colspan > 1, " colspan=""" & colspan & """", "") & ">" & val & "</td>")
    End Sub
    Public Sub closeTR()
        sb.Append("</tr>" & vbCrLf)
    End Sub
    Public Sub closeTABLE()
        sb.Append("</table>" & vbCrLf)
    End Sub
    ''' <summary>
    ''' One header row of groups; each entry is "title" or "title:columns it spans".
    ''' </summary>
    Public Sub writeHeaderGroups(ByVal cssClass As String, ByVal groups() As String)
        openTR_TH(cssClass)
        For Each g As String In groups
            Dim p() As String = g.Split(":"c)
            ' The title is the part before the first colon and the span is the number after the
            ' last. "Phones:3" gives a three-column cell, and "Phones" gives one. Val reads a
            ' non-number as 0, which writes no colspan and adds nothing to the count.
            writeTHco(p(0), -1, IIf(p.Length > 1, Val(p(p.Length - 1)), 1))
        Next
        closeTR()
    End Sub
    Public Sub writeLn(ByVal text As String, Optional ByVal cssClass As String = "")
        ' An empty cssClass still writes class="".
        sb.Append("<div class=""" & cssClass & """>" & text & "</div>" & vbCrLf)
    End Sub
End Class

''' <summary>
''' The HTML report file in the output folder, named from the report title and date: a header with
''' title, comment, server and date, a table of contents of every header and chapter, and the
''' chapters, with the chosen style sheet copied beside it.
''' </summary>
Public Class CHTMLfile
    Public filename As String
    Private css As String
    Private sideTOC As Boolean
    Private head As String
    Private toc As New StringBuilder
    Private body As New StringBuilder
    Private N As Integer

    Public Sub New(ByVal outputPath As String, ByVal title As String, ByVal comment As String, ByVal server As String, ByVal version As String, ByVal cssFile As String, ByVal sideTOC As Boolean)
        If title = "" Then title = "Report"
        Dim name As String = title
        For Each c As Char In Path.GetInvalidFileNameChars()
            ' Characters not allowed in file names become "_", so the title "A/B" gives a file
            ' starting "A_B_".
            name = name.Replace(c, "_"c)
        Next
        ' The timestamp follows the pattern yyyyMMdd_HHmmss, so repeated runs produce separate
        ' files.
        filename = Path.Combine(outputPath, name & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".html")
        css = cssFile
        Me.sideTOC = sideTOC
        ' Save cuts the page title out of head between the leading <h1> and the first </h1>, so
        ' head has to keep that shape.
        head = "<h1>" & S(title) & "</h1>" & vbCrLf & "<p>" & S(comment) & "</p>" & vbCrLf &
               "<p>Server: " & S(server) & ", version " & S(version) & "<br>Date: " & Now.ToString("yyyy-MM-dd HH:mm") & "</p>" & vbCrLf
    End Sub

    Private Function Anchor(ByVal title As String, ByVal level As Integer) As String
        N += 1
        ' Indents 16 px per level below 1: level 1 gets 0 px and level 3 gets 32 px. The link #cN
        ' matches the id of the heading returned below.
        toc.Append("<div style=""margin-left:" & (level - 1) * 16 & "px""><a href=""#c" & N & """>" & S(title) & "</a></div>" & vbCrLf)
        ' Uses heading level+1, so level 1 becomes h2 and h1 stays for the report title.
        Return "<h" & level + 1 & " id=""c" & N & """>" & S(title) & "</h" & level + 1 & ">" & vbCrLf
    End Function

    Public Sub AddHeader(ByVal title As String, ByVal level As Integer)
        body.Append(Anchor(title, level))
    End Sub

    Public Sub AddChapter(ByVal title As String, ByVal level As Integer, ByVal html As String, ByVal description As String)
        body.Append(Anchor(title, level))
        If description <> "" Then body.Append("<div class=""description"">" & S(description) & "</div>" & vbCrLf)
        ' Chapter HTML goes in raw, as the tables produced it.
        body.Append(html & vbCrLf)
    End Sub

    Public Sub Save()
        Dim cssName As String = ""
        ' Without the style sheet file, href stays empty and the page is unstyled.
        If File.Exists(css) Then
            cssName = Path.GetFileName(css)
            File.Copy(css, Path.Combine(Path.GetDirectoryName(filename), cssName), True)
        End If
        ' Starts at 4, the length of "<h1>". For head "<h1>Phones</h1>…", IndexOf gives 10, so 6
        ' characters give "Phones".
        File.WriteAllText(filename, "<!DOCTYPE html>" & vbCrLf & "<html><head><meta charset=""utf-8""><title>" & head.Substring(4, head.IndexOf("</h1>") - 4) & "</title>" &
                          "<link rel=""stylesheet"" type=""text/css"" href=""" & cssName & """></head>" & vbCrLf &
                          "<body" & IIf(sideTOC, " class=""sidetoc""", "") & ">" & vbCrLf &
                          "<div id=""toc""><h2>Contents</h2>" & vbCrLf & toc.ToString & "</div>" & vbCrLf &
                          "<div id=""content"">" & vbCrLf & head & body.ToString & "</div></body></html>" & vbCrLf, Encoding.UTF8)
    End Sub
End Class

''' <summary>
''' The HTML Help project of the report, compiled into a .chm.
''' </summary>
Public Class CHM_file
    Public filename As String
    Private folder, title, cssName As String
    Private hhc As New StringBuilder
    Private files As New StringBuilder
    Private N, level As Integer

    ''' <summary>
    ''' The project goes into tempPath (which must exist), the compiled file to chmFile.
    ''' </summary>
    Public Sub New(ByVal tempPath As String, ByVal chmFile As String, ByVal title As String, ByVal cssFile As String)
        folder = tempPath
        filename = chmFile
        Me.title = title
        cssName = ""
        If File.Exists(cssFile) Then
            cssName = Path.GetFileName(cssFile)
            File.Copy(cssFile, Path.Combine(folder, cssName), True)
            ' Listed so that the compiler packs the style sheet into the .chm with the pages.
            files.Append(cssName & vbCrLf)
        End If
    End Sub

    Public Sub AddHeader(ByVal title As String, ByVal level As Integer)
        ' A header still gets its own page holding only its heading, so every contents entry opens
        ' a page.
        AddChapter(title, level, "", "")
    End Sub

    ''' <summary>
    ''' One page per chapter, and its entry in the table of contents at its level.
    ''' </summary>
    Public Sub AddChapter(ByVal title As String, ByVal level As Integer, ByVal html As String, ByVal description As String)
        N += 1
        Dim page As String = "c" & N & ".htm"
        files.Append(page & vbCrLf)
        File.WriteAllText(Path.Combine(folder, page), "<html><head><meta charset=""utf-8""><title>" & S(title) & "</title>" &
                          "<link rel=""stylesheet"" type=""text/css"" href=""" & cssName & """></head>" & vbCrLf & "<body>" & vbCrLf &
                          "<h" & level + 1 & ">" & S(title) & "</h" & level + 1 & ">" & vbCrLf &
                          IIf(description = "", "", "<div class=""description"">" & S(description) & "</div>" & vbCrLf) &
                          html & vbCrLf & "</body></html>" & vbCrLf, Encoding.UTF8)
        ' Me.level counts the lists still open. From level 0, a chapter at level 2 opens two
        ' nested lists, and a following chapter at level 1 closes one, so its entry sits in the
        ' outer list.
        While Me.level < level
            hhc.Append("<UL>" & vbCrLf)
            Me.level += 1
        End While
        While Me.level > level
            hhc.Append("</UL>" & vbCrLf)
            Me.level -= 1
        End While
        hhc.Append("<LI><OBJECT type=""text/sitemap""><param name=""Name"" value=""" & S(title) & """><param name=""Local"" value=""" & page & """></OBJECT>" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Writes the table of contents and the project and compiles it with hhc, found through PATH.
    ''' Returns "" or why no .chm was made.
    ''' </summary>
    Public Function Compile() As String
        ' Closes every list still open from the last chapter, leaving level at 0.
        While level > 0
            hhc.Append("</UL>" & vbCrLf)
            level -= 1
        End While
        File.WriteAllText(Path.Combine(folder, "report.hhc"), "<HTML><BODY>" & vbCrLf & hhc.ToString & "</BODY></HTML>" & vbCrLf)
        Dim hhp As String = Path.Combine(folder, "report.hhp")
        ' Default topic c1.htm is the first chapter's page, and [FILES] lists the style sheet and
        ' every page written so far.
        File.WriteAllText(hhp, "[OPTIONS]" & vbCrLf & "Compiled file=" & filename & vbCrLf & "Contents file=report.hhc" & vbCrLf &
                          "Default topic=c1.htm" & vbCrLf & "Title=" & title & vbCrLf & vbCrLf & "[FILES]" & vbCrLf & files.ToString)
        Dim output As String
        Try
            Dim psi As New ProcessStartInfo("hhc", """" & hhp & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = folder}
            Using p As Process = Process.Start(psi)
                ' Reads all output before waiting, since waiting first can block for good once hhc
                ' fills the redirected output pipe.
                output = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
            End Using
        Catch ex As Exception
            Return "the HTML Help compiler hhc could not be started (" & ex.Message & ")"
        End Try
        ' The exit code is no guide (the compiler returns 1 when it succeeds), the file is.
        If Not File.Exists(filename) Then Return "hhc made no .chm: " & output
        Return ""
    End Function
End Class

Imports System.Text
Imports System.Text.RegularExpressions


Public Class FormReportContent

    ''' <summary>
    ''' True while AfterSelect writes TextBox1 and ComboBox1.
    ''' </summary>
    Dim DoNotProcessEvents As Boolean

    ' ------------------------------------------------------
    ' TV_Content
    ' ------------------------------------------------------
    Private Sub B_ExpandAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ExpandAll.Click

        ' The toggle follows the first root node's state. Nodes(0) throws when the tree has no
        ' nodes.
        ExpandCollapseTV(Not TV_Content.Nodes(0).IsExpanded())

    End Sub

    Public Sub ExpandCollapseTV(ByVal expand As Boolean)
        Dim tn As System.Windows.Forms.TreeNode

        ' Any exception is swallowed. The button caption changes only after every root node was
        ' processed.
        Try

            If (expand) Then
                For Each tn In TV_Content.Nodes
                    tn.ExpandAll()
                Next
                B_ExpandAll.Text = "Collapse"
            Else
                For Each tn In TV_Content.Nodes
                    tn.Collapse()
                Next
                B_ExpandAll.Text = "Expand"
            End If
        Catch ex As Exception
            ' Ignore
        End Try

    End Sub
    Private Sub B_CheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CheckAll.Click

        For Each nd As TreeNode In TV_Content.Nodes
            SetSubtreeChecked(nd, True)
        Next
    End Sub
    ' ==================================================================
    ' For any child node, check or uncheck all nodes in its subtree.
    Private Sub SetSubtreeChecked( _
        ByVal parent_node As TreeNode, ByVal is_checked As Boolean)
        ' Check or uncheck the subtree.
        For Each node As TreeNode In parent_node.Nodes
            ' Children are set before the parent, so the parent's AfterCheck sees its subtree
            ' already updated.
            SetSubtreeChecked(node, is_checked)
        Next node
        parent_node.Checked = is_checked
    End Sub

    ' Check if a specific node is checked
    Public Function IsChecked(ByVal NodeText As String) As Boolean
        ' Only top-level nodes are searched. The first one whose text matches decides, and text
        ' with no match returns False.
        For Each nd As TreeNode In TV_Content.Nodes
            If nd.Text = NodeText Then  ' found title
                If nd.Checked = True Then
                    Return True
                Else
                    Return False
                End If
            End If
        Next
        Return False
    End Function

    ' ------------------------------------------------------
    ' ------------------------------------------------------
    ' ------------------------------------------------------


    Private Sub TV_Content_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TV_Content.AfterSelect
        Dim m_in_afterselect As Boolean

        If m_in_afterselect Then Exit Sub
        ' Keeps the selected node highlighted when focus leaves the tree.
        TV_Content.HideSelection = False

        Try
            DoNotProcessEvents = True
            m_in_afterselect = True

            TextBox1.Text = e.Node.Text
            ComboBox1.Text = "value_of_collection"

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

        m_in_afterselect = False
        DoNotProcessEvents = False
    End Sub

    Private Sub TV_Content_AfterCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TV_Content.AfterCheck
        ' Setting Checked from code raises AfterCheck with Action Unknown. Filtering those out
        ' stops CheckAllChildNodes from re-entering for every child it sets.
        If e.Action <> TreeViewAction.Unknown Then
            CheckAllChildNodes(e.Node, e.Node.Checked)
        End If

    End Sub
    ''' <summary>
    ''' Pre-order walk that adds one CfgObject per checked node to Cfg_AL, so a parent always comes
    ''' before its children.
    ''' </summary>
    Private Sub PrintRecursive(ByVal n As TreeNode, ByRef str As String, ByRef offset As Integer, ByRef Cfg_AL As ArrayList)
        Try
            Dim Key As String = n.Text
            Dim Value As String
            Dim NodeParent As String
            Dim NodeFullpath As String

            ' An empty or missing Tag is stored as the fixed marker value. The root "Content" has
            ' no Tag, so it always gets the marker.
            If CType(n.Tag, String) = "" Or IsNothing(n.Tag) Then
                Value = "Quatanix_Vallelio_Value"
            Else
                Value = CType(n.Tag, String)
            End If

            ' Only the root has the full path "Content". It has no Parent, so reading n.Parent
            ' would throw. A deeper node named Content has a path such as "Content;Content".
            If n.FullPath <> "Content" Then
                NodeParent = n.Parent.Text
                NodeFullpath = n.FullPath
            Else
                NodeParent = "Content"
                NodeFullpath = ""
            End If

            If n.Checked Then Cfg_AL.Add(New Main.CfgObject(Key, NodeParent, Value, NodeFullpath))


            For Each nd As TreeNode In n.Nodes
                PrintRecursive(nd, str, (offset + 1), Cfg_AL)
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Call recurive to get all nodes and return an array list of CfgObject 
    ''' </summary>
    ''' <param name="aTreeView"></param>
    ''' <param name="str"></param>
    ''' <param name="a"></param>
    ''' <remarks></remarks>
    Public Sub CallRecursive(ByVal aTreeView As TreeView, ByRef str As String, ByRef a As ArrayList)
        ' Walks only the first root node; an empty tree throws here.
        PrintRecursive(aTreeView.Nodes(0), str, 0, a)
    End Sub

    ''' <summary>
    ''' Get TreeCfg Nodes as array and set it in global Main Module
    ''' </summary>
    ''' <param name="TreeCfg"></param>
    ''' <param name="N_Objects"></param>
    ''' <remarks></remarks>
    Public Sub GetTree(ByRef TreeCfg() As String, ByRef N_Objects As Integer)
        Dim tmp As Main.CfgObject
        Dim CfgObject_AL As New ArrayList

        CallRecursive(Me.TV_Content, "", CfgObject_AL)
        ' The array gets exactly one slot per collected node: 5 nodes give indices 0 to 4, and
        ' N_Objects reports 5.
        ReDim TreeCfg(CfgObject_AL.Count - 1)
        N_Objects = CfgObject_AL.Count
        Dim Cnt As Integer = 0

        For Each tmp In CfgObject_AL
            ' Entries keep the pre-order of the walk, so a parent's string precedes its
            ' children's.
            TreeCfg(Cnt) = tmp.ToString
            Cnt += 1
        Next
    End Sub

    ''' <summary>
    ''' Each node rebuilds main_code from the unchanged main_template, so only the current Key is
    ''' substituted. axl_code gains one copy per node with a non-empty Tag.
    ''' </summary>
    Private Sub PrintRecursiveCode(ByVal n As TreeNode, ByRef main_code As String, ByRef axl_code As String, ByRef offset As Integer, ByVal main_template As String, ByVal axl_template As String)
        Try

            Dim Key As String = n.Text
            Dim Value As String

            If CType(n.Tag, String) = "" Or IsNothing(n.Tag) Then
                Value = "Quatanix_Vallelio_Value"
            Else
                Value = CType(n.Tag, String)
            End If

            Dim ReplaceWith = "<" + Key + ">REPORT.Key</" + Key + ">"
            ' Key goes into the pattern as raw regex text. The '.*' is greedy and does not cross
            ' line breaks. For Key "description", the whole description element becomes
            ' "<description>REPORT.Key</description>".
            Dim replace_pattern = "<" + Key + ">.*</" + Key + ">"

            main_code = Regex.Replace(main_template, replace_pattern, ReplaceWith, RegexOptions.IgnoreCase)
            ' A Nothing Tag compares equal to "" here, so the root is never appended.
            If CType(n.Tag, String) <> "" Then
                axl_code = axl_code + main_code
            End If

            For Each nd As TreeNode In n.Nodes
                PrintRecursiveCode(nd, main_code, axl_code, (offset + 1), main_template, axl_template)
            Next


        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Call recurive to get all nodes and build the AXL code from the templates
    ''' </summary>
    ''' <param name="aTreeView"></param>
    ''' <param name="main_code"></param>
    ''' <param name="axl_code"></param>
    ''' <remarks></remarks>
    Public Sub CallRecursiveCode(ByVal aTreeView As TreeView, ByRef main_code As String, ByRef axl_code As String)


        Dim main_template = "<AddCallPark>" _
& "<parkPattern>REPORT.parkPattern</parkPattern>" _
& "<description>REPORT.description</description>" _
& "<dirPartition>REPORT.dirPartition</dirPartition>" _
& "</AddCallPark>"

        Dim axl_template = "<ns:axlmessage xmlns:ns=""http://www.cisco.com/AXL/API/5.0"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:soapenc=""http://schemas.xmlsoap.org/soap/encoding/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"">	" _
& "<soapenv:Header/>" _
& "<soapenv:Body>" _
& "<ns:REPORT.Key>" _
& "" _
& "</ns:REPORT.Key>" _
& "</soapenv:Body>" _
& "</soapenv:Envelope>"

        PrintRecursiveCode(aTreeView.Nodes(0), main_code, axl_code, 0, main_template, axl_template)
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim code As String


        Dim main_template = "<AddCallPark>" _
& "<parkPattern>REPORT.parkPattern</parkPattern>" _
& "<description>REPORT.description</description>" _
& "<dirPartition>REPORT.dirPartition</dirPartition>" _
& "</AddCallPark>"

        Dim ReplaceWith = "REPORT.parkPattern"
        Dim replace_pattern = "<parkPattern>.*</parkPattern>"
        ' The pattern includes the tags, so the result keeps only the text REPORT.parkPattern
        ' where the parkPattern element was.
        code = Regex.Replace(main_template, replace_pattern, ReplaceWith, RegexOptions.IgnoreCase)


        Dim axl_template = "<ns:axlmessage xmlns:ns=""http://www.cisco.com/AXL/API/5.0"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:soapenc=""http://schemas.xmlsoap.org/soap/encoding/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"">	" _
& "<soapenv:Header/>" _
& "<soapenv:Body>" _
& "<ns:AddCallPark>" _
& code _
& "</ns:AddCallPark>" _
& "</soapenv:Body>" _
& "</soapenv:Envelope>"

        Return
    End Sub

    ' ------------------------------------------------------
    ' Load Tree
    ' ------------------------------------------------------
    Public Sub LoadTree(ByRef TreeCfg As String())
        Dim subs As New System.Windows.Forms.TreeNode
        Dim sep As String = ";"

        ' SLOW, but for now working to first to support create treeview from TreeCfg
        TV_Content.Nodes.Clear()
        ' The tree always has the single root "Content"; the walks above start from Nodes(0).
        TV_Content.Nodes.Add("Content")

        Dim MyArray As String()

        ' verify Nodes - does nod exist(?) - this is slow, but works        

        Dim offset As Integer

        For Each ElementEntry As String In TreeCfg
            ' Each entry is split on ";", the tree's PathSeparator, giving one piece per level.
            MyArray = ElementEntry.Split(sep)
            offset = 0
            TV_Content.SelectedNode = TV_Content.Nodes(0)
            For Each Element As String In MyArray

                ' very first item is not visible - so we need to take the next one (if there is any)

                offset += 1
                If offset = 1 Then Continue For
                ' Each piece is looked up under the currently selected node, and a match moves the
                ' selection down.
                subs = TV_Content.SelectedNode()

                If subs Is Nothing Then
                    MsgBox("Severe Error!", vbCritical)
                    Exit For
                End If

                Dim FoundOrInserted As Boolean

                ' verify if the node Exists, then next step is interesting
                FoundOrInserted = False
                For Each nod As TreeNode In subs.Nodes()
                    If nod.Text = Element Then
                        TV_Content.SelectedNode = nod ' and select it
                        FoundOrInserted = True
                    End If
                Next

                If FoundOrInserted = False Then
                    ' could not find item - item >not< found - need to add it - 
                    Dim str_offset As String = ""
                    For cnt As Integer = 1 To offset
                        str_offset += "    "
                    Next
                    TV_Content.SelectedNode.Nodes.Add(Element)
                    ' The Tag holds four spaces per level of the piece; the third piece of an
                    ' entry gets 12 spaces.
                    TV_Content.SelectedNode.LastNode.Tag = str_offset
                    TV_Content.SelectedNode = TV_Content.SelectedNode.LastNode ' the next piece goes below it
                    FoundOrInserted = True
                End If

            Next
        Next

    End Sub

    Private Sub B_SaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Both buttons only hide the form, so the tree and its checks are kept for the next Show.
    ''' </summary>
    Private Sub B_ReportContent_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ReportContent_Cancel.Click, B_ReportContent_SaveClose.Click
        Me.Hide()
    End Sub

    ''This method will check all the child nodes of the node clicked and 
    ''assigns the check state of the clicked node.
    Private Sub CheckAllChildNodes(ByVal treeNode As TreeNode, ByVal nodeChecked As Boolean)
        Dim node As TreeNode

        Dim i As Integer
        For i = 0 To treeNode.Nodes.Count() - 1
            node = treeNode.Nodes(i)
            ' This raises AfterCheck with Action Unknown, which the handler ignores, so the
            ' recursion below does the descent.
            node.Checked = nodeChecked
            If node.Nodes.Count > 0 Then
                ' If the current node has child nodes, call the CheckAllChildsNodes method recursively.
                Me.CheckAllChildNodes(node, nodeChecked)
            End If
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim main_template = "<AddCallPark>" _
       & "<parkPattern>REPORT.parkPattern</parkPattern>" _
       & "<description>REPORT.description</description>" _
       & "<dirPartition>REPORT.dirPartition</dirPartition>" _
       & "</AddCallPark>"

        Dim axl_template = "<ns:axlmessage xmlns:ns=""http://www.cisco.com/AXL/API/5.0"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:soapenc=""http://schemas.xmlsoap.org/soap/encoding/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"">	" _
       & "<soapenv:Header/>" _
       & "<soapenv:Body>" _
       & "<ns:REPORT.Key>" _
       & "" _
       & "</ns:REPORT.Key>" _
       & "</soapenv:Body>" _
       & "</soapenv:Envelope>"

    End Sub
End Class

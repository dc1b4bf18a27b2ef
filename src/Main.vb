''' <summary>
''' Program-wide values and the report-content tree's node record.
''' </summary>
Module Main
    ''' <summary>
    ''' "0": every feature is public (TypeSupportsFeatureC answers supported).
    ''' </summary>
    Public glbEnDisPublicFeature As String = "0"

    ''' <summary>
    ''' One node of the report-content tree; ToString is the node's path, as LoadTree reads it.
    ''' </summary>
    Public Class CfgObject
        Public Key, NodeParent, Value, NodeFullpath As String

        Public Sub New(ByVal Key As String, ByVal NodeParent As String, ByVal Value As String, ByVal NodeFullpath As String)
            Me.Key = Key
            Me.NodeParent = NodeParent
            Me.Value = Value
            Me.NodeFullpath = NodeFullpath
        End Sub

        Public Overrides Function ToString() As String
            If NodeFullpath = "" Then Return Key
            Return NodeFullpath
        End Function
    End Class
End Module

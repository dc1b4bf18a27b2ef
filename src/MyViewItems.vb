''' <summary>
''' Declares an evaluation-mode enum, a feature lookup whose answers are fixed, and a phone record.
''' IsFeatureSupported returns True whatever the feature or the glbEnDisPublicFeature setting, and
''' GetVal always returns an empty string.
''' </summary>
Public Enum EvaluationType
    Trial_Days = 0
    Runtime_Minutes = 1
End Enum

Public Class TypeSupportsFeatureC

    Dim A As String(,)
    Dim H As Hashtable
    Dim KeyValue As Hashtable   'similar to H
    Dim SQLerror As Boolean
    Public FeatureStr As String 'for debug

    Public Sub New(ByVal tkproduct As String, ByVal tkDeviceProtocol As String)

        FeatureStr = ""
        If glbEnDisPublicFeature = "1" Then Exit Sub

    End Sub

    Public Function IsFeatureSupported(ByVal feature As String) As Boolean

        If glbEnDisPublicFeature = "0" Then Return True  'public feature

        Return True

    End Function
    Function GetVal(ByVal feature As String) As String
        Return "" 'public feature
    End Function
End Class

Public Class RISphoneInfo
    Public MAC As String
    Public Name As String
    Public IP As String
    Public Model As String
    Public CCMregistered As String
    Public Timestamp As UInteger
    Public registered As Boolean
    ''' <summary>
    ''' The fields joined with ";" in declaration order, as PhoneInfo.ToString does.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim Sep As String = ";"
        ' Timestamp and registered go through CStr, so registered prints as True or False. A
        ' Nothing string field concatenates as empty, which leaves its slot blank between
        ' separators.
        Return MAC + Sep + Name + Sep + IP + Sep + Model + Sep + CCMregistered + Sep + CStr(Timestamp) + Sep + CStr(registered)
    End Function

End Class

''' <summary>
''' Holds one phone's details (name, model, extension, label, registration state and two related
''' info objects) and defines how phones order when a list of them is sorted. The ordering is
''' steered by shared flags, so one setting applies to every instance and must be chosen before the
''' sort runs. ToString returns Name, so lists that display these objects show the name.
''' </summary>
Public Class CPhoneAllInfo
    Implements IComparable


    Public Name, Model, Description As String
    Public tkModel, tkDeviceProtocol As Integer
    Public Extension, Label As String
    Public RISphoneInfo As RISphoneInfo
    Public PhoneInfo As PhoneInfo
    Public registered As Boolean

    ''' <summary>
    ''' Shared rather than per instance, so changing these between sorts changes how every list of
    ''' phones orders.
    ''' </summary>
    Public Shared Sort_ByModel As Boolean
    Public Shared Sort_RegisteredFirst As Boolean
    Public Shared Sort_Value As Integer

    Public Overrides Function ToString() As String
        Return Name
    End Function
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' == 0 , < 0 , > 0
        Dim other As CPhoneAllInfo = CType(obj, CPhoneAllInfo)

        ' Sort_Value sets direction: 1 puts lower models and registered phones first, and -1
        ' reverses both. The name tie-break always runs ascending, ignoring case. PhoneInfo must
        ' be set on both phones.
        If Sort_ByModel = True Then

            ' With Sort_Value 1, model numbers 7960 against 7940 return 1, placing this phone
            ' later. With Sort_Value 0, differing models return 0 and the name comparison is
            ' skipped.
            If Me.PhoneInfo.Model_Number > other.PhoneInfo.Model_Number Then
                Return Sort_Value
            End If
            If Me.PhoneInfo.Model_Number < other.PhoneInfo.Model_Number Then
                Return -Sort_Value
            End If
        End If
        ' Reached only when model sorting is off or both model numbers match.
        If Sort_RegisteredFirst = True Then
            If Me.registered = True AndAlso other.registered = False Then
                Return -Sort_Value
            End If
            If Me.registered = False AndAlso other.registered = True Then
                Return Sort_Value
            End If

        End If
        ' Reached when every enabled key ties, so equal names give 0.
        Return String.Compare(Me.Name, other.Name, StringComparison.CurrentCultureIgnoreCase)
    End Function

End Class

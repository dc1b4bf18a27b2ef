Imports System.IO
Imports System.Math

Partial Public Class License

	''' <summary>
	''' All state is Shared and the constructor private, so the class holds one licence state per
	''' process. m_licensed backs Licensed, which ListPhonesDetail_HTML reads to decide on its
	''' licence notice.
	''' </summary>
	Private Shared m_licensed As Boolean = False
	Private Shared eva_lock As Boolean = False
	Private Shared date_lock As Boolean = False
	Private Shared uses_lock As Boolean = False
	Private Shared instances_lock As Boolean = False
	Private Shared hardware_lock As Boolean = False
	Private Shared eva_time As Integer = 0
	Private Shared eva_time_current As Integer = 0
	Private Shared hid As String = "####-####-####-####-####"
	Private Shared lhid As String = "####-####-####-####-####"
	Private Shared uses As Integer = 1
	Private Shared instances As Integer = 0
	''' <summary>
	''' uses_current starts at 1, while instances starts at 0.
	''' </summary>
	Private Shared uses_current As Integer = 1
	Private Shared eva_type As EvaluationType = EvaluationType.Trial_Days
	''' <summary>
	''' Set to the moment the class is first used, and it stays that way until Expiration_Date is
	''' assigned.
	''' </summary>
	Private Shared license_exp_date As DateTime = DateTime.Now()
	''' <summary>
	''' KeyValueList hands out this same SortedList, so changes a caller makes to it change the
	''' shared state.
	''' </summary>
	Private Shared key_n_value As New SortedList()
	''' <summary>
	''' Starts as an empty array, not Nothing.
	''' </summary>
	Private Shared lic As Byte() = New Byte() {}

	Private Sub New()
	End Sub

	''' <summary>
	''' While no handler is stored here, InvalidateLicense returns an empty string.
	''' </summary>
	Private Shared InvalidateLicenseEventEvent As InvalidateLicenseEventHandler

	''' <summary>
	''' Invalidates the license file, you will have to call an activation.
	''' The license is NOT automatically invalidated, you will have to do that yourself.
	''' </summary>
	Public Shared Function InvalidateLicense() As String
		If InvalidateLicenseEventEvent IsNot Nothing Then
			Return InvalidateLicenseEventEvent.Invoke()
		End If
		Return ""
	End Function

	''' <summary>
	''' With no handler stored, CheckConfirmationCode answers False, so no code is accepted without
	''' one.
	''' </summary>
	Private Shared CheckConfirmationCodeEventEvent As CheckConfirmationCodeEventHandler

	''' <summary>
	''' Checks the confirmation identification given by a support representative.
	''' </summary>
	''' <param name="harwareID">Hardware ID given to them by the customer to get the confirmation
	''' code.</param>
	''' <param name="confirmationCode">Confirmation code given by the customer to reactivate the
	''' software.</param>
	Public Shared Function CheckConfirmationCode(ByVal harwareID As String, ByVal confirmationCode As String) As Boolean
		If CheckConfirmationCodeEventEvent IsNot Nothing Then
			Return CheckConfirmationCodeEventEvent.Invoke(harwareID, confirmationCode)
		End If
		Return False
	End Function

	''' <summary>
	''' Occurs when the license needs to be loaded into the system.
	''' </summary>
	Public Shared Event LoadLicenseEvent As LoadLicenseEventHandler

	''' <summary>
	''' Raises LoadLicenseEvent with the bytes; with no handler attached nothing happens.
	''' </summary>
	Public Shared Sub LoadLicense(ByVal license() As Byte)
		RaiseEvent LoadLicenseEvent(license)
	End Sub

	''' <summary>
	''' Same pattern as the fields above: without a handler, ReactivateLicense returns False.
	''' </summary>
	Private Shared ReactivateLicenseEventEvent As ReactivateLicenseEventHandler

	''' <summary>
	''' Reactivates the evaluation of the software.
	''' </summary>
	Public Shared Function ReactivateLicense(ByVal code As String) As Boolean
		If ReactivateLicenseEventEvent IsNot Nothing Then
			Return ReactivateLicenseEventEvent.Invoke(code)
		End If
		Return False
	End Function

	Public Shared Sub LoadLicense(ByVal filename As String)
		' VB names the hidden field behind LoadLicenseEvent LoadLicenseEventEvent. Testing it
		' skips opening the file when no handler would receive the bytes.
		If LoadLicenseEventEvent IsNot Nothing Then
			Dim fs As New FileStream(filename, FileMode.Open, FileAccess.Read)
			' The buffer is sized to the whole file and filled by one Read, and the stream is
			' closed before the handler runs.
			Dim data As Byte() = New Byte(CInt(fs.Length) - 1) {}
			fs.Read(data, 0, data.Length)
			fs.Close()
			LoadLicense(data)
		End If
	End Sub

	''' <summary>
	''' A plain flag with no checks of its own; whatever sets it decides what the rest of the
	''' program treats as licensed.
	''' </summary>
	Public Shared Property Licensed() As Boolean
		Get
			Return m_licensed
		End Get
		Set(ByVal Value As Boolean)
			m_licensed = Value
		End Set
	End Property

	Public Shared Property HardwareID() As String
		Get
			Return hid
		End Get
		Set(ByVal Value As String)
			hid = Value
		End Set
	End Property

	Public Shared Property License_HardwareID() As String
		Get
			Return lhid
		End Get
		Set(ByVal Value As String)
			lhid = Value
		End Set
	End Property

	Public Shared Property Evaluation_Lock_Enabled() As Boolean
		Get
			Return eva_lock
		End Get
		Set(ByVal Value As Boolean)
			eva_lock = Value
		End Set
	End Property

	Public Shared Property Expiration_Date_Lock_Enable() As Boolean
		Get
			Return date_lock
		End Get
		Set(ByVal Value As Boolean)
			date_lock = Value
		End Set
	End Property

	Public Shared Property Number_Of_Uses_Lock_Enable() As Boolean
		Get
			Return uses_lock
		End Get
		Set(ByVal Value As Boolean)
			uses_lock = Value
		End Set
	End Property

	Public Shared Property Number_Of_Instances_Lock_Enable() As Boolean
		Get
			Return instances_lock
		End Get
		Set(ByVal Value As Boolean)
			instances_lock = Value
		End Set
	End Property

	Public Shared Property Hardware_Lock_Enabled() As Boolean
		Get
			Return hardware_lock
		End Get
		Set(ByVal Value As Boolean)
			hardware_lock = Value
		End Set
	End Property

	Public Shared Property Evaluation_Time() As Integer
		Get
			Return eva_time
		End Get
		Set(ByVal Value As Integer)
			eva_time = Value
		End Set
	End Property

	Public Shared Property Evaluation_Time_Current() As Integer
		Get
			Return eva_time_current
		End Get
		Set(ByVal Value As Integer)
			eva_time_current = Value
		End Set
	End Property

	Public Shared Property Number_Of_Uses_Current() As Integer
		Get
			Return uses_current
		End Get
		Set(ByVal Value As Integer)
			uses_current = Value
		End Set
	End Property

	Public Shared Property Number_Of_Uses() As Integer
		Get
			Return uses
		End Get
		Set(ByVal Value As Integer)
			uses = Value
		End Set
	End Property

	Public Shared Property Number_Of_Instances() As Integer
		Get
			Return instances
		End Get
		Set(ByVal Value As Integer)
			instances = Value
		End Set
	End Property

	Public Shared Property Evaluation_Type() As EvaluationType
		Get
			Return eva_type
		End Get
		Set(ByVal Value As EvaluationType)
			eva_type = Value
		End Set
	End Property

	''' <summary>
	''' Returns the array itself, so a caller writing into it changes the stored licence bytes.
	''' </summary>
	Public Shared Property License() As Byte()
		Get
			Return lic
		End Get
		Set(ByVal Value As Byte())
			lic = Value
		End Set
	End Property

	Public Shared Property Expiration_Date() As DateTime
		Get
			Return license_exp_date
		End Get
		Set(ByVal Value As DateTime)
			license_exp_date = Value
		End Set
	End Property

	Public Shared Property KeyValueList() As SortedList
		Get
			Return key_n_value
		End Get
		Set(ByVal Value As SortedList)
			key_n_value = Value
		End Set
	End Property

	''' <summary>
	''' Each handler field above is Nothing until assigned, and each wrapper method tests for that
	''' before invoking it.
	''' </summary>
	Public Delegate Function CheckConfirmationCodeEventHandler(ByVal harwareID As String, ByVal confirmationCode As String) As Boolean

	Public Delegate Function InvalidateLicenseEventHandler() As String

	Public Delegate Sub LoadLicenseEventHandler(ByVal license() As Byte)

	Public Delegate Function ReactivateLicenseEventHandler(ByVal code As String) As Boolean

End Class

Option Strict Off
Option Explicit On
Friend Class frmMain
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					' If this assembly has no entry point the lookup throws, and the empty Catch
					' leaves the default instance unset.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmMain
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmMain
		Get
			' A disposed default instance is replaced, so the getter never returns a closed form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmMain
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmMain)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles writeArrayCommand.Click
		Dim rError As Byte
		' The upper bound is at least 8 and never below the count, so the driver reads no further than
		' the array; what the boxes don't fill stays zero.
		Dim wData(Math.Max(8, CInt(nBytesArray.Text))) As Byte
		' Text is parsed as hex into a Byte. Empty or non-hex text throws, and values over FF
		' overflow.
		wData(0) = "&H" & Text10.Text
		wData(1) = "&H" & Text11.Text
		wData(2) = "&H" & Text12.Text
		wData(3) = "&H" & Text13.Text
		wData(4) = "&H" & Text14.Text
		wData(5) = "&H" & Text15.Text
		wData(6) = "&H" & Text16.Text
		wData(7) = "&H" & Text17.Text
		rError = MPUI2CWriteArray(CByte("&H" & deviceAddress.Text), CByte("&H" & subAddress.Text), CInt(nBytesArray.Text), wData(0))
		errorCodeArrayLabel.Text = Hex(rError)
	End Sub

	Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles readArrayCommand.Click
		' The upper bound is never below the count, so the driver writes no further than the array.
		Dim rData(Math.Max(8, CInt(nBytesArray.Text))) As Byte

		Dim rError As Byte
		rError = MPUI2CReadArray(CByte("&H" & deviceAddress.Text), CByte("&H" & subAddress.Text), CInt(nBytesArray.Text), rData(0))
		' On a nonzero error code the eight result labels keep their previous values.
		If (rError = 0) Then
			Label30.Text = Hex(rData(0))
			Label31.Text = Hex(rData(1))
			Label32.Text = Hex(rData(2))
			Label33.Text = Hex(rData(3))
			Label34.Text = Hex(rData(4))
			Label35.Text = Hex(rData(5))
			Label36.Text = Hex(rData(6))
			Label37.Text = Hex(rData(7))
		End If
		errorCodeArrayLabel.Text = Hex(rError)
	End Sub

	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles setFrequencyButton.Click
		MPUSetI2CFrequency(CShort(Text1.Text))
	End Sub

	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles writeCommand.Click
		Dim rError As Byte
		Dim wAddress As Byte
		Dim wNbytes As Byte
		' A Byte count reaches FF, so the buffer holds that many; the bytes past the first stay zero.
		Dim wData(255) As Byte
		wAddress = "&H" & deviceAddress.Text
		' The count is parsed as hex here, whereas nBytesArray is read as decimal by CInt.
		wNbytes = "&H" & nBytes.Text
		wData(0) = "&H" & writeData.Text
		rError = MPUI2CWrite(wAddress, wNbytes, wData(0), 1)
		errorCodeLabel.Text = Hex(rError)
	End Sub

	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles readCommand.Click
		' A Byte count reaches FF, so the buffer holds that many; the first byte is shown.
		Dim rData(255) As Byte
		Dim rError As Object
		Dim rAddress, rNbytes As Byte
		rAddress = "&H" & deviceAddress.Text
		rNbytes = "&H" & nBytes.Text
		rError = MPUI2CRead(rAddress, rNbytes, rData(0), 1)
		readDataLabel.Text = Hex(rData(0))
		errorCodeLabel.Text = Hex(rError)
	End Sub

	Private Sub GetFrequency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getFrequencyButton.Click
		Label3.Text = MPUGetI2CFrequency()
	End Sub

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles readDLLVersionButton.Click
		Dim DllVersion As Integer
		DllVersion = MPUSBGetDLLVersion()
		' Each nibble becomes one dotted field. The masked values are exact multiples of their
		' divisors, so the Double division gives whole numbers: &H1234 shows as 1.2.3.4.
		Label2.Text = CStr((DllVersion And &HF000) / &H1000) & "." & CStr((DllVersion And &H0F00) / &H0100) & "." & CStr((DllVersion And &H00F0) / &H0010) & "." & CStr((DllVersion And &H000F))
	End Sub

	Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
		Me.Close()
	End Sub

	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles readDeviceFWButton.Click
		Dim devicever As Integer
		devicever = MPUSBGetDeviceVersion()
		' The high byte's nibbles come before the dot and the low byte's after it, so &H0103 shows
		' as 01.03.
		Label1.Text = CStr((devicever And &HF000) / &H1000) & CStr((devicever And &H0F00) / &H0100) & "." & CStr((devicever And &H00F0) / &H0010) & CStr((devicever And &H000F))
	End Sub

	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetButton.Click
		MPUReset()
	End Sub
End Class

Imports System.Runtime.InteropServices

Module Module1

#Region "API Declarations"

    ' FUNCTION MPUGetI2CFrequency() AS WORD
    ' Description: Returns the current I2C frequency
    ' Returns: Frequency in bits per second
    ' Category: I2C Control
    <DllImportAttribute("impdll.dll", EntryPoint:="MPUGetI2CFrequency", _
      ExactSpelling:=True, CharSet:=CharSet.Ansi, _
      SetLastError:=True)> _
    Public Function MPUGetI2CFrequency() As UShort
    End Function

    ' FUNCTION MPUI2CRead(BYVAL address AS BYTE, BYVAL nBytes AS LONG,BYVAL pDataRead AS BYTE PTR, BYVAL SendStop AS LONG) AS BYTE
    ' Description: Reads a stream of bytes without specifying a register pointer value. 
    ' Parameters: 
    '    address – I2C device address
    '    nBytes – Number of bytes to read
    '    pDataRead – Pointer to an array of bytes that will store the data 
    '    SendStop – This flag indicates if the command sequence should be terminated (true) or not (false). 
    ' Returns: 0 on success; error code otherwise
    ' Category: I2C Control
    <DllImportAttribute("impdll.dll", EntryPoint:="MPUI2CRead", _
      ExactSpelling:=True, CharSet:=CharSet.Ansi, _
      SetLastError:=True)> _
    Public Function MPUI2CRead(ByVal address As Byte, ByVal nBytes As Integer, ByRef ReadData As Byte, ByVal SendStop As Integer) As Byte
    End Function

    ' FUNCTION MPUI2CReadArray(BYVAL address AS BYTE,BYVAL subaddress AS BYTE BYVAL nBytes AS WORD,BYVAL pDataRead AS BYTE PTR) AS BYTE
    ' Description: Performs an I2C read cycle, i.e. reads data from the device specified by address, at the location specified by ‘subaddress’. This function will set the register pointer to reflect the requested subaddress. lengths must be larger then 1;
    ' Parameters: 
    '     address – I2C device address
    '     subaddress – Register address at which data is to be read. 
    '     nBytes – Number of bytes to be read. 
    '     pDataRead – Pointer to an array of bytes that will hold the recovered data. 
    ' Returns: 0 on success; error code otherwise
    ' Category: I2C Control
    <DllImportAttribute("impdll.dll", EntryPoint:="MPUI2CReadArray", _
      ExactSpelling:=True, CharSet:=CharSet.Ansi, _
      SetLastError:=True)> _
    Public Function MPUI2CReadArray(ByVal address As Byte, ByVal subaddress As Byte, ByVal nBytes As UShort, ByRef ReadData As Byte) As Byte
    End Function

    ' FUNCTION MPUI2CWrite(BYVAL address AS BYTE,BYVAL nBytes AS LONG, BYVAL pDataToWrite AS BYTE PTR,BYVAL SendStop AS LONG) AS BYTE
    ' Description: Writes a stream of bytes without specifying a register pointer value.
    ' Parameters: 
    '     address – Slave address
    '     nBytes – Number of bytes to send
    '     pDataToWrite – Pointer to array of bytes containing data to write
    '     SendStop – This flag indicates if the command sequence should be terminated (true) or not (false). 
    ' Returns: 0 on success; error code otherwise
    ' Category: I2C Control
    <DllImportAttribute("impdll.dll", EntryPoint:="MPUI2CWrite", _
      ExactSpelling:=True, CharSet:=CharSet.Ansi, _
      SetLastError:=True)> _
    Public Function MPUI2CWrite(ByVal address As Byte, ByVal nBytes As Integer, ByRef WriteData As Byte, ByVal SendStop As Integer) As Byte
    End Function

    ' FUNCTION MPUI2CWriteArray(BYVAL address AS BYTE,BYVAL subaddress AS BYTE,BYVAL nBytes AS LONG, BYVAL pDataToWrite AS BYTE PTR) AS BYTE
    ' Description: Performs an I2C write cycle, i.e. writes data from the device specified by address, at the location specified by ‘subaddress’. This function will set the register pointer to reflect the requested subaddress.
    ' Parameters: 
    '     address – Slave address
    '     subaddress – Register address to which data is to be written 
    '     nBytes – Number of bytes to send
    '     pDataToWrite –  Pointer to array of bytes containing data to send
    ' Returns: 0 on success; error code otherwise
    ' Note: This firmware function copies the subaddress and the data into a temporary buffer before 
    '     calling the device driver. This results in maximized USB traffic since the data is moved 
    '     in one bulk transfer. However, depending on the data buffer length, a sizeable amount of 
    '     physical memory is required.
    '     If memory manipulation is a concern, use multiple calls to MPUI2CWrite instead.
    ' Category: I2C Control
    <DllImportAttribute("impdll.dll", EntryPoint:="MPUI2CWriteArray", _
      ExactSpelling:=True, CharSet:=CharSet.Ansi, _
      SetLastError:=True)> _
    Public Function MPUI2CWriteArray(ByVal address As Byte, ByVal subaddress As Byte, ByVal nBytes As Integer, ByRef WriteData As Byte) As Byte
    End Function

    ' FUNCTION MPUSetI2CFrequency(BYVAL frequency AS DWORD) AS WORD 
    ' Description: Sets the I2C frequency. Note that the requested frequency is often different from the one that is actually set, as achievable frequencies are discrete, based on an internal system clock timer. For instance, in most cases it is not possible to set a frequency of 80000 exactly, however 81000 can be set, for instance.
    ' Parameters: frequency – Frequency in bits per second
    ' Returns: Actual frequency set
    ' Category: I2C Control
    <DllImportAttribute("impdll.dll", EntryPoint:="MPUSetI2CFrequency", _
      ExactSpelling:=True, CharSet:=CharSet.Ansi, _
      SetLastError:=True)> _
    Public Function MPUSetI2CFrequency(ByVal frequency As UInteger) As UShort
    End Function

    ' Function MPUReset() As Byte
    ' Description: Resets the processor. All data registers are cleared. pins are set to high impedance state, except for S0, S1 and S2, that are set to ‘0’ to maintain reset state for the processor.
    ' Returns: 0 on success; error code otherwise
    ' Category: Misc. USB
    <DllImportAttribute("impdll.dll", EntryPoint:="MPUReset", _
      ExactSpelling:=True, CharSet:=CharSet.Ansi, _
      SetLastError:=True)> _
    Public Function MPUReset() As Byte
    End Function

    ' FUNCTION MPUSBGetDLLVersion() AS LONG
    ' Description: Returns the current DLL version in hexadecimal format, e.g. &H00010503 means version 1.05.03
    ' Category: Misc. USB
    '
    ' Returns: Version as a 4 byte long value
    <DllImportAttribute("impdll.dll", EntryPoint:="MPUSBGetDLLVersion", _
      ExactSpelling:=True, CharSet:=CharSet.Ansi, _
      SetLastError:=True)> _
    Public Function MPUSBGetDLLVersion() As Integer
    End Function

    ' FUNCTION MPUSBGetDeviceVersion() AS WORD
    ' Description: Returns the device firmware version in hexadecimal format, e.g. &H0201 means version 2.01 For instance, version 1.03 returns 0103h
    ' Category: Misc. USB
    ' Returns: Device version
    <DllImportAttribute("impdll.dll", EntryPoint:="MPUSBGetDeviceVersion", _
      ExactSpelling:=True, CharSet:=CharSet.Ansi, _
      SetLastError:=True)> _
    Public Function MPUSBGetDeviceVersion() As UShort
    End Function

#End Region

End Module

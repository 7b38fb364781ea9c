' Each test drives the real frmMain against the driver stand-in, as a user would.
Public Class FormTests

    ''' <summary>
    ''' Builds and shows a fresh form; each test wraps it in Using so the window is disposed when
    ''' the test ends.
    ''' </summary>
    Private Shared Function ShownForm() As frmMain
        Dim form As New frmMain
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Sets the count field to the number of values given, so at most eight values fit the eight
    ''' data boxes; fewer leaves the later boxes as they were.
    ''' </summary>
    Private Shared Sub WriteArray(ByVal form As frmMain, ByVal subAddress As String, ByVal ParamArray data() As String)
        form.subAddress.Text = subAddress
        form.nBytesArray.Text = CStr(data.Length)
        ' Box order matches value order, so data(0) lands in Text10 and data(7) in Text17.
        Dim boxes() As TextBox = {form.Text10, form.Text11, form.Text12, form.Text13, form.Text14, form.Text15, form.Text16, form.Text17}
        For i As Integer = 0 To data.Length - 1
            boxes(i).Text = data(i)
        Next
        form.writeArrayCommand.PerformClick()
    End Sub

    ''' <summary>
    ''' Always joins all eight result labels, whatever the count, so labels the read left untouched
    ''' still show earlier text.
    ''' </summary>
    Private Shared Function ReadArray(ByVal form As frmMain, ByVal subAddress As String, ByVal count As String) As String
        form.subAddress.Text = subAddress
        form.nBytesArray.Text = count
        form.readArrayCommand.PerformClick()
        Return String.Join(" ", form.Label30.Text, form.Label31.Text, form.Label32.Text, form.Label33.Text, form.Label34.Text, form.Label35.Text, form.Label36.Text, form.Label37.Text)
    End Function

    ' Runs the program's own entry point, hands its open window to the action, and tells whether the
    ' action closed it. A window still open is closed, so the program always ends.
    Private Shared Function RunProgram(ByVal action As Action(Of frmMain)) As Boolean
        ' Cleared first so the test can see that running the entry point sets DefInstance anew.
        frmMain.DefInstance = Nothing
        Dim closed As Boolean
        Dim failure As Exception = Nothing
        Dim onIdle As EventHandler = Nothing
        ' The handler removes itself, so the action runs once, on the first idle after the message
        ' loop starts; onIdle is declared beforehand because the lambda refers to itself.
        onIdle = Sub(sender, e)
                     RemoveHandler Application.Idle, onIdle
                     ' Takes the first open form as the main window.
                     Dim window As frmMain = DirectCast(Application.OpenForms(0), frmMain)
                     Try
                         action(window)
                     Catch ex As Exception
                         ' The exception is held rather than thrown inside the message loop, then
                         ' rethrown once the entry point returns.
                         failure = ex
                     End Try
                     ' Read before the Close below, so the result is True only when the action
                     ' itself disposed the window.
                     closed = window.IsDisposed
                     If Not closed Then window.Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        ' Blocks until the program's message loop ends, which the close above brings about; no
        ' arguments are passed.
        GetType(frmMain).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        If failure IsNot Nothing Then Throw failure
        Return closed
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindowAsDefaultInstance()
        Dim opened As frmMain = Nothing, defaultInstance As frmMain = Nothing
        Dim visible As Boolean
        Dim controlCount As Integer
        RunProgram(Sub(window)
                       opened = window
                       defaultInstance = frmMain.DefInstance
                       visible = window.Visible
                       controlCount = window.Controls.Count
                   End Sub)
        Assert.Same(opened, defaultInstance)
        Assert.True(visible)
        ' Counts only the form's direct child controls.
        Assert.Equal(9, controlCount)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndEndsTheProgram()
        ' True only if the exit click alone disposed the window.
        Assert.True(RunProgram(Sub(window) window.exitButton.PerformClick()))
    End Sub

    <Fact>
    Public Sub DeviceFirmwareVersionShowsHighByteBeforeTheDot()
        Using form As frmMain = ShownForm()
            form.readDeviceFWButton.PerformClick()
            Assert.Equal("01.03", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DllVersionShowsOneNibbleAField()
        Using form As frmMain = ShownForm()
            form.readDLLVersionButton.PerformClick()
            Assert.Equal("1.2.3.4", form.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SetFrequencyIsWhatGetFrequencyShows()
        Using form As frmMain = ShownForm()
            form.Text1.Text = "400"
            form.setFrequencyButton.PerformClick()
            form.getFrequencyButton.PerformClick()
            Assert.Equal("400", form.Label3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WriteThenReadShowsTheRegisterAtTheWrittenPointer()
        Using form As frmMain = ShownForm()
            ' Puts 11, 22, 33, 44 at addresses 00 through 03.
            WriteArray(form, "00", "11", "22", "33", "44")
            form.deviceAddress.Text = "3E"
            form.nBytes.Text = "1"
            ' The single byte 03 sets the register pointer, so the read below returns 44, the
            ' value stored at 03.
            form.writeData.Text = "03"
            form.writeCommand.PerformClick()
            Assert.Equal("0", form.errorCodeLabel.Text)
            form.readCommand.PerformClick()
            Assert.Equal("44", form.readDataLabel.Text)
            Assert.Equal("0", form.errorCodeLabel.Text)
            form.writeCommand.PerformClick()
            ' A count of FF still yields the same one-byte result after the pointer is set again.
            form.nBytes.Text = "FF"
            form.readCommand.PerformClick()
            Assert.Equal("44", form.readDataLabel.Text)
            ' Bytes past the one typed go out as zero.
            form.nBytes.Text = "9"
            ' With a count of 9, pointer 10 is followed by eight zero bytes, which fill addresses
            ' 10 through 17.
            form.writeData.Text = "10"
            form.writeCommand.PerformClick()
            Assert.Equal("0 0 0 0 0 0 0 0", ReadArray(form, "10", "8"))
        End Using
    End Sub

    <Fact>
    Public Sub WriteArrayReadsBackAtTheSameSubAddress()
        Using form As frmMain = ShownForm()
            WriteArray(form, "01", "1", "2", "3", "4", "5", "6", "7", "FF")
            Assert.Equal("0", form.errorCodeArrayLabel.Text)
            Assert.Equal("1 2 3 4 5 6 7 FF", ReadArray(form, "01", "8"))
            Assert.Equal("0", form.errorCodeArrayLabel.Text)
            ' A count of 1000 still shows the same eight values.
            Assert.Equal("1 2 3 4 5 6 7 FF", ReadArray(form, "01", "1000"))
        End Using
    End Sub

    <Fact>
    Public Sub ReadArrayOfFewerThanTwoBytesFailsAndKeepsTheLabels()
        Using form As frmMain = ShownForm()
            WriteArray(form, "01", "A1", "A2", "A3", "A4", "A5", "A6", "A7", "A8")
            Dim before As String = ReadArray(form, "01", "8")
            WriteArray(form, "01", "B1", "B2", "B3", "B4", "B5", "B6", "B7", "B8")
            ' A count of 1 fails, so the labels keep the A values from the earlier read instead of
            ' the B values just written.
            Assert.Equal(before, ReadArray(form, "01", "1"))
            Assert.NotEqual("0", form.errorCodeArrayLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsTheRegisters()
        Using form As frmMain = ShownForm()
            WriteArray(form, "01", "9", "8", "7", "6", "5", "4", "3", "2")
            ' After the reset, the eight values written above read back as zeros.
            form.resetButton.PerformClick()
            Assert.Equal("0 0 0 0 0 0 0 0", ReadArray(form, "01", "8"))
        End Using
    End Sub

End Class

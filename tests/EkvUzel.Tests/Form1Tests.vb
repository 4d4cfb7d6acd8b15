' Drives Form1 as the program runs it, with the EPSNET stand-in that Form1's own CreateObject
' makes; the station memory is prepared and read back as epsnet-<station>-<area>.bin files.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Controls that the tests expect to be disabled before a connect and enabled after one.
    ''' </summary>
    Private Shared ReadOnly WriteControls As String() =
        {"cerpAut", "cerpManOn", "cerpManOff", "utlumOn", "utlumOff", "utlumSet", "posuvSet", "sklonSet"}

    ''' <summary>
    ''' Each test gets its own empty temporary folder, so station files left by one test are never
    ''' read by another.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Private ReadOnly form As Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        ' Czech formatting uses a decimal comma, which the expected readouts such as "-5,25" and
        ' the setpoint texts such as "1,5" depend on.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("cs-CZ")
        form = New Form1()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' The working directory is moved out of the folder before the folder and all the station
        ' files in it are deleted.
        Environment.CurrentDirectory = startFolder
        Directory.Delete(folder, True)
    End Sub

    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' The search covers nested containers and takes the first match. A missing name fails on
        ' the index, and a control of the wrong type fails the cast.
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Sub Connect(ByVal address As String)
        Find(Of TextBox)("address").Text = address
        ' Any exception from the connect handler reaches the caller, which the bad-address test
        ' relies on.
        Find(Of Button)("connect").PerformClick()
    End Sub

    ' Runs the message loop until the first poll has filled the readout, for two seconds at most.
    Private Function Polled() As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(2)
        ' The outside-temperature box is the sign that a poll has run. Pumping messages lets timer
        ' ticks run on this thread.
        While Find(Of TextBox)("venkTeplota").Text = "" AndAlso Date.Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return Find(Of TextBox)("venkTeplota").Text <> ""
    End Function

    ' The three Integers that a radio button wrote to station 1, area 0, from offset.
    Private Shared Function Ints(ByVal offset As Integer) As Integer()
        Dim memory As Byte() = File.ReadAllBytes("epsnet-1-0.bin")
        Return {BitConverter.ToInt32(memory, offset), BitConverter.ToInt32(memory, offset + 4), BitConverter.ToInt32(memory, offset + 8)}
    End Function

    ' Clears area 0, then clicks the option named next while checked is checked, and tells whether
    ' the handler of the option being unchecked wrote to the station.
    Private Function UncheckingWrites(ByVal checked As String, ByVal [next] As String) As Boolean
        File.Delete("epsnet-1-0.bin")
        Dim written As Boolean
        ' The lambda records whether area 0 existed at the moment the previously checked option
        ' raised CheckedChanged. A true result means a write had already happened by then.
        AddHandler Find(Of RadioButton)(checked).CheckedChanged, Sub() written = File.Exists("epsnet-1-0.bin")
        Find(Of RadioButton)([next]).PerformClick()
        Return written
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithWritesDisabled()
        Assert.Equal("EkvUzel (VB)", form.Text)
        Assert.Equal("1", Find(Of TextBox)("address").Text)
        Assert.True(Find(Of Button)("connect").Enabled)
        For Each name As String In WriteControls
            Assert.False(Find(Of Control)(name).Enabled, name)
        Next
    End Sub

    <Fact>
    Public Sub ConnectLocksTheConnectionAndWritesToTheStation()
        ' Station 7 shows that the typed address reaches the driver, since the files become
        ' epsnet-7-*.bin.
        Connect("7")

        For Each name As String In {"connect", "address", "connection"}
            Assert.False(Find(Of Control)(name).Enabled, name)
        Next
        For Each name As String In WriteControls
            Assert.True(Find(Of Control)(name).Enabled, name)
        Next
        Find(Of Button)("sklonSet").PerformClick()
        ' Area 1 holds Singles, and byte 72 is the slope setpoint, the same offset that
        ' NastavWritesEachSetpointAtItsOffset checks.
        Assert.Equal(1.0F, BitConverter.ToSingle(File.ReadAllBytes("epsnet-7-1.bin"), 72))
    End Sub

    <Fact>
    Public Sub BadAddressThrowsAndLeavesTheWindowUnconnected()
        For Each bad As String In {"", "x", "256"}
            Assert.ThrowsAny(Of Exception)(Sub() Connect(bad))
        Next

        ' No poll may fill the readout after a failed connect.
        Assert.False(Polled())
        Assert.True(Find(Of Button)("connect").Enabled)
        Assert.False(Find(Of Button)("utlumSet").Enabled)
    End Sub

    <Fact>
    Public Sub PollingShowsValuesTimeDateAndBulbs()
        ' Eleven Singles sit at byte offsets 0 to 40. The time box is expected to combine 14.35
        ' with 7, giving "14:35:07", and the date box 15.12 with 2026, giving "15.12.2026".
        Dim values As Single() = {-5.25F, 55, 48.5F, 30.75F, 2, 20, 1.2F, 14.35F, 15.12F, 7, 2026}
        File.WriteAllBytes("epsnet-1-1.bin", values.SelectMany(Function(v) BitConverter.GetBytes(v)).ToArray())
        ' Any nonzero flag, such as 2, 3 or 256, is expected to light its bulb.
        Dim flags As Integer() = {1, 0, 2, 0, 3, 0, 256, 0, 1}
        File.WriteAllBytes("epsnet-1-0.bin", flags.SelectMany(Function(v) BitConverter.GetBytes(v)).ToArray())

        Connect("1")

        Assert.True(Polled())
        Dim expected As String() = {"-5,25", "55,00", "48,50", "30,75", "2,00", "20,00", "1,20", "14:35:07", "15.12.2026"}
        Dim boxes As String() = {"venkTeplota", "pozTUV", "TUV", "RVa", "utlum", "posuv", "sklon", "textBox13", "textBox14"}
        For i As Integer = 0 To boxes.Length - 1
            Assert.Equal(expected(i), Find(Of TextBox)(boxes(i)).Text)
        Next
        Dim images As New Resources.ResourceManager("EkvUzel_vb.Resources", GetType(Form1).Assembly)
        ' The images are compared by their top-left pixel rather than by reference.
        Dim onPixel As Color = DirectCast(images.GetObject("lightbulbon"), Bitmap).GetPixel(0, 0)
        Dim offPixel As Color = DirectCast(images.GetObject("lightbulboff"), Bitmap).GetPixel(0, 0)
        Dim bulbs As String() = {"T1", "S1", "M1", "RVbMin", "RVbPlus", "errorVal", "UT90", "UT95", "zavriHU"}
        For i As Integer = 0 To bulbs.Length - 1
            Dim shown As Color = DirectCast(Find(Of PictureBox)(bulbs(i)).Image, Bitmap).GetPixel(0, 0)
            Assert.Equal(If(flags(i) = 0, offPixel, onPixel), shown)
        Next
    End Sub

    <Fact>
    Public Sub NastavWritesEachSetpointAtItsOffset()
        Connect("1")
        Find(Of TextBox)("utlumNew").Text = "1,5"
        Find(Of TextBox)("posuvNew").Text = "-2,25"
        Find(Of TextBox)("sklonNew").Text = "0,75"

        ' Offsets 64, 68 and 72 are consecutive 4-byte Singles in area 1.
        For Each name As String In {"utlumSet", "posuvSet", "sklonSet"}
            Find(Of Button)(name).PerformClick()
        Next

        Dim memory As Byte() = File.ReadAllBytes("epsnet-1-1.bin")
        Assert.Equal(1.5F, BitConverter.ToSingle(memory, 64))
        Assert.Equal(-2.25F, BitConverter.ToSingle(memory, 68))
        Assert.Equal(0.75F, BitConverter.ToSingle(memory, 72))
    End Sub

    <Fact>
    Public Sub BadSetpointTextThrowsBeforeAnyWrite()
        Connect("1")

        For Each name As String In {"utlum", "posuv", "sklon"}
            Find(Of TextBox)(name & "New").Text = "abc"
            Assert.Throws(Of FormatException)(Sub() Find(Of Button)(name & "Set").PerformClick())
        Next

        ' The text is parsed before the driver is called, so no area-1 file may exist.
        Assert.False(File.Exists("epsnet-1-1.bin"))
    End Sub

    <Fact>
    Public Sub PumpModeWritesItsStateAtOffset76()
        Connect("1")

        Find(Of RadioButton)("cerpAut").PerformClick()
        ' Auto gives 1,0,0, manual-on gives 0,1,0, and manual-off gives 0,0,0. Each click
        ' overwrites all three Integers.
        Assert.Equal({1, 0, 0}, Ints(76))
        ' False means the switch to manual-on did not write while auto was being unchecked.
        Assert.False(UncheckingWrites("cerpAut", "cerpManOn"))
        Assert.Equal({0, 1, 0}, Ints(76))
        Find(Of RadioButton)("cerpManOff").PerformClick()
        Assert.Equal({0, 0, 0}, Ints(76))
    End Sub

    <Fact>
    Public Sub SetbackWritesItsStateAtOffset84()
        Connect("1")

        Find(Of RadioButton)("utlumOn").PerformClick()
        ' Setback on writes 1,0,0 and off writes 0,1,0 at offset 84, which is why the first test's
        ' three Integers end exactly at byte 87.
        Assert.Equal({1, 0, 0}, Ints(84))
        Assert.False(UncheckingWrites("utlumOn", "utlumOff"))
        Assert.Equal({0, 1, 0}, Ints(84))
    End Sub
End Class

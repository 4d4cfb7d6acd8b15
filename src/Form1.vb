' Operator panel that connects to one station through a late-bound COM driver, polls it every
' second and writes setpoints and mode choices back. After connect_Click sets up the driver, the
' timer reads a float block and a flag block and shows them as two-decimal text, a time, a date
' and on/off bulb images. Button clicks write one Single, and radio-button changes write a
' three-element Integer array. Every handler uses the shared epsnetDriver field, so connect_Click
' must run first. In each Read and Write, the first argument is 1 for the Single data and 0 for
' the flag and integer data, and the second is a byte offset.
Imports EpsnetLib

Public Class Form1
    ''' <summary>
    ''' Stays Nothing until connect_Click assigns it, so any handler that runs before that fails on
    ''' its first call.
    ''' </summary>
    Dim epsnetDriver As EpsnetLib.Epsnet

    Private Sub connect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles connect.Click

        epsnetDriver = CreateObject("Elsaco.Driver.Epsnet.2", "")

        epsnetDriver.SetConnection(connection.Text)

        ' Parsing as a decimal Byte limits the address to 0–255; other text throws and leaves the
        ' driver created but with no station set.
        Dim stationAddress As Integer = Convert.ToByte(address.Text, 10)
        epsnetDriver.SetCurrentStationAddress(stationAddress)


        ' Polling starts only once the connection and station address are set, because timer1_Tick
        ' reads through them.
        timer1.Interval = 1000
        timer1.Start()
        ' The connection inputs are locked while polling, since changing them here would not
        ' reconfigure the driver.
        connect.Enabled = False
        address.Enabled = False
        connection.Enabled = False
        cerpAut.Enabled = True
        cerpManOff.Enabled = True
        cerpManOn.Enabled = True
        utlumOff.Enabled = True
        utlumOn.Enabled = True
        utlumSet.Enabled = True
        posuvSet.Enabled = True
        sklonSet.Enabled = True
    End Sub

    Private Sub posuvSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles posuvSet.Click

        ' Convert.ToSingle uses the current culture's decimal separator, and invalid text throws
        ' before anything is written.
        Dim setpoint As Single = Convert.ToSingle(posuvNew.Text)

        ' The three setpoints sit at offsets 64, 68 and 72, four bytes apart, one Single each.
        epsnetDriver.Write(1, 68, setpoint)
    End Sub


    Private Sub sklonSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sklonSet.Click
        Dim setpoint As Single = Convert.ToSingle(sklonNew.Text)

        epsnetDriver.Write(1, 72, setpoint)
    End Sub

    Private Sub cerpAut_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cerpAut.CheckedChanged
        ' New Integer(2) has upper bound 2, so the array has three elements.
        Dim state As Integer() = New Integer(2) {1, 0, 0}

        ' CheckedChanged also fires on the button being unchecked, so the Checked guard sends one
        ' write per switch, from the newly selected button.
        If cerpAut.Checked Then epsnetDriver.Write(0, 76, state)
    End Sub

    Private Sub cerpManOn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cerpManOn.CheckedChanged
        Dim state As Integer() = New Integer(2) {0, 1, 0}

        If cerpManOn.Checked Then epsnetDriver.Write(0, 76, state)
    End Sub

    Private Sub cerpManOff_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cerpManOff.CheckedChanged
        ' All zeros is the third mode at offset 76, next to {1,0,0} and {0,1,0}.
        Dim state As Integer() = New Integer(2) {0, 0, 0}

        If cerpManOff.Checked Then epsnetDriver.Write(0, 76, state)
    End Sub

    Private Sub utlumOn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles utlumOn.CheckedChanged
        Dim state As Integer() = New Integer(2) {1, 0, 0}

        If utlumOn.Checked Then epsnetDriver.Write(0, 84, state)
    End Sub

    Private Sub utlumOff_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles utlumOff.CheckedChanged
        Dim state As Integer() = New Integer(2) {0, 1, 0}

        If utlumOff.Checked Then epsnetDriver.Write(0, 84, state)
    End Sub

    Private Sub timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer1.Tick
        Dim floats As Object
        Dim flags As Object

        ' 44 bytes are eleven four-byte Singles at offsets 0 to 40; a non-array result skips this
        ' whole block.
        floats = epsnetDriver.Read(1, 0, 44)

        If IsArray(floats) Then
            Dim value As Single
            Dim part As Short
            Dim time As String

            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 0)
            venkTeplota.Text = value.ToString("F02")

            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 4)
            pozTUV.Text = value.ToString("F02")

            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 8)
            TUV.Text = value.ToString("F02")

            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 12)
            RVa.Text = value.ToString("F02")

            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 16)
            utlum.Text = value.ToString("F02")

            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 20)
            posuv.Text = value.ToString("F02")

            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 24)
            sklon.Text = value.ToString("F02")

            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 28)
            ' Convert.ToInt16 rounds to the nearest integer, which absorbs float error: 14.35
            ' stored as 14.3499… gives 1434.99…, which becomes 1435, and 1435 \ 100 = 14.
            part = Convert.ToInt16(value * 100.0)
            part = part \ 100
            time = part.ToString("D2") + ":"
            ' The minutes are the fractional part scaled back to an integer: (14.35 - 14) * 100 = 35.
            part = Convert.ToInt16((value - part) * 100.0)
            time += part.ToString("D2") + ":"
            ' The seconds come from offset 36, so the time uses offsets 28 and 36 and the date
            ' uses 32 and 40.
            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 36)
            part = Convert.ToInt16(value)
            time += part.ToString("D2")
            textBox13.Text = time
            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 32)
            part = Convert.ToInt16(value * 100.0)
            part = part / 100
            ' Unlike the time, day and month are not zero-padded, so 5.07 with year 2024 shows as
            ' "5.7.2024".
            time = part.ToString() + "."
            part = Convert.ToInt16((value - part) * 100.0)
            time += part.ToString() + "."
            value = BitConverter.ToSingle(DirectCast(floats, Byte()), 40)
            part = Convert.ToInt16(value)
            time += part.ToString("D4")
            textBox14.Text = time
        End If

        ' 36 bytes hold nine four-byte flag slots; only the first two bytes of each slot are read
        ' as an Int16.
        flags = epsnetDriver.Read(0, 0, 36)

        If IsArray(flags) Then
            Dim flag As Short
            flag = BitConverter.ToInt16(DirectCast(flags, Byte()), 0)

            ' Any nonzero value counts as on, not just 1.
            If flag = 0 Then
                T1.Image = My.Resources.lightbulboff
            Else
                T1.Image = My.Resources.lightbulbon
            End If

            flag = BitConverter.ToInt16(DirectCast(flags, Byte()), 4)

            If flag = 0 Then
                S1.Image = My.Resources.lightbulboff
            Else
                S1.Image = My.Resources.lightbulbon
            End If

            flag = BitConverter.ToInt16(DirectCast(flags, Byte()), 8)

            If flag = 0 Then
                M1.Image = My.Resources.lightbulboff
            Else
                M1.Image = My.Resources.lightbulbon
            End If

            flag = BitConverter.ToInt16(DirectCast(flags, Byte()), 12)

            If flag = 0 Then
                RVbMin.Image = My.Resources.lightbulboff
            Else
                RVbMin.Image = My.Resources.lightbulbon
            End If

            flag = BitConverter.ToInt16(DirectCast(flags, Byte()), 16)

            If flag = 0 Then
                RVbPlus.Image = My.Resources.lightbulboff
            Else
                RVbPlus.Image = My.Resources.lightbulbon
            End If

            flag = BitConverter.ToInt16(DirectCast(flags, Byte()), 20)

            If flag = 0 Then
                errorVal.Image = My.Resources.lightbulboff
            Else
                errorVal.Image = My.Resources.lightbulbon
            End If

            flag = BitConverter.ToInt16(DirectCast(flags, Byte()), 24)

            If flag = 0 Then
                UT90.Image = My.Resources.lightbulboff
            Else
                UT90.Image = My.Resources.lightbulbon
            End If

            flag = BitConverter.ToInt16(DirectCast(flags, Byte()), 28)

            If flag = 0 Then
                UT95.Image = My.Resources.lightbulboff
            Else
                UT95.Image = My.Resources.lightbulbon
            End If

            flag = BitConverter.ToInt16(DirectCast(flags, Byte()), 32)

            If flag = 0 Then
                zavriHU.Image = My.Resources.lightbulboff
            Else
                zavriHU.Image = My.Resources.lightbulbon
            End If
        End If
    End Sub

    Private Sub utlumSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles utlumSet.Click
        Dim setpoint As Single = Convert.ToSingle(utlumNew.Text)

        ' Offset 64 is the lowest of the three Single setpoints.
        epsnetDriver.Write(1, 64, setpoint)
    End Sub

End Class

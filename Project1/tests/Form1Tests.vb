Imports System.Windows.Forms
Imports Xunit

' Each test opens Form1 as the program does, acts on its controls as a user does, and reads the
' result back from SoundVolume1: its lines, or the lines it prints for the sound card.
Public Class Form1Tests
    ''' <summary>
    ''' Names in the same order as Lines, Sliders and MuteBoxes, so index i in all four arrays
    ''' refers to one mixer line. The tests also pass a name as the failure message, which shows
    ''' which line went wrong.
    ''' </summary>
    Private Shared ReadOnly LineNames As String() = {"Master Volume", "Wave", "CD Audio", "Line In", "Microphone", "Phone Line"}

    ''' <summary>
    ''' Reads SoundVolume1's six lines afresh on each call, in LineNames order, so a test can index
    ''' the result right after changing a control.
    ''' </summary>
    Private Shared Function Lines(ByVal form As Form1) As AxSOUNDVOLUMELib.MixerLine()
        With form.SoundVolume1
            Return {.MasterVolume, .Wave, .CDAudio, .LineIn, .Microphone, .PhoneLine}
        End With
    End Function

    Private Shared Function Sliders(ByVal form As Form1) As AxMSComctlLib.AxSlider()
        Return {form.SliderMasterVolume, form.SliderWave, form.SliderCDAudio, form.SliderLinein, form.SliderMicrophone, form.SliderPhoneLine}
    End Function

    Private Shared Function MuteBoxes(ByVal form As Form1) As CheckBox()
        Return {form.ChkMasterVolume, form.ChkWave, form.chkCDAudio, form.ChkLinein, form.chkMicrophone, form.ChkPhoneLine}
    End Function

    ''' <summary>
    ''' Sends Console.Out to a StringWriter while action runs and returns everything written in that
    ''' time. The Finally puts the saved writer back even when action throws, so output from later
    ''' tests goes to the console again.
    ''' </summary>
    Private Shared Function Printed(ByVal action As Action) As String
        Dim saved = Console.Out
        Dim writer As New IO.StringWriter()
        Console.SetOut(writer)
        Try
            action()
        Finally
            Console.SetOut(saved)
        End Try
        Return writer.ToString()
    End Function

    ''' <summary>
    ''' Console.WriteLine ends each line with Environment.NewLine, so expected output is built the
    ''' same way and matches on any platform.
    ''' </summary>
    Private Shared Function Line(ByVal text As String) As String
        Return text & Environment.NewLine
    End Function

    <Fact>
    Public Sub StartOpensForm1AsTheDefaultInstance()
        ' Clearing the default instance makes the entry point create a new form rather than reuse
        ' one left by another test.
        Form1.DefInstance = Nothing
        Dim opened As Form = Nothing
        Dim isDefault As Boolean
        ' Application.Idle fires once the message loop that Main starts has nothing left to
        ' process, which is after the form is shown. The handler records the newest open form,
        ' checks it against DefInstance and ends the loop. The Nothing check stops later Idle
        ' events from overwriting the result.
        Dim onIdle As EventHandler =
            Sub(sender, e)
                If opened Is Nothing Then
                    opened = Application.OpenForms(Application.OpenForms.Count - 1)
                    isDefault = opened Is Form1.DefInstance
                    Application.ExitThread()
                End If
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            ' Runs the program's entry point with no arguments. The call blocks until ExitThread
            ' in the Idle handler stops the message loop.
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            ' Detached in the Finally so that a failure here does not leave the handler running
            ' for later tests.
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.IsType(Of Form1)(opened)
        Assert.True(isDefault)
    End Sub

    <Fact>
    Public Sub LoadShowsEachLineAndTheRecordingRange()
        Using form As New Form1()
            For i = 0 To 5
                ' The values 1000 to 6000 are set before Show and differ per line, so the
                ' assertions fail if Load leaves a slider at another value or swaps two lines.
                Lines(form)(i).Value = 1000 * (i + 1)
            Next
            form.Show()
            Dim labels = {form.lblMasterVolume, form.lblwave, form.lblCDAudio, form.lbllinein, form.lblMicrophone, form.lblPhoneLine}
            For i = 0 To 5
                Assert.Equal(LineNames(i), labels(i).Text)
                Assert.Equal(0, Sliders(form)(i).Min)
                Assert.Equal(65535, Sliders(form)(i).Max)
                Assert.Equal(1000 * (i + 1), Sliders(form)(i).Value)
            Next
            For Each max In {form.lblmaxcdaudio, form.lblmaxlinein, form.lblmaxmic}
                Assert.Equal("65535", max.Text)
            Next
            For Each min In {form.lblmincdaudio, form.lblminlinein, form.lblminmic}
                Assert.Equal("0", min.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MuteBoxMutesAndUnmutesItsLine()
        Using form As New Form1()
            form.Show()
            For i = 0 To 5
                ' Changing CheckState in code raises the same change handling as a click, so Mute
                ' must follow both the check and the uncheck.
                MuteBoxes(form)(i).CheckState = CheckState.Checked
                Assert.True(Lines(form)(i).Mute, LineNames(i))
                MuteBoxes(form)(i).CheckState = CheckState.Unchecked
                Assert.False(Lines(form)(i).Mute, LineNames(i))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MuteRules()
        Using form As New Form1()
            ' The Microphone line is muted before Show, so Load has to read Mute back into its
            ' box. Wave stays unmuted for comparison.
            form.SoundVolume1.Microphone.Mute = True
            form.Show()
            Assert.Equal(CheckState.Checked, form.chkMicrophone.CheckState)
            Assert.Equal(CheckState.Unchecked, form.ChkWave.CheckState)

            ' An Indeterminate box counts as muted, not as unchanged.
            form.ChkWave.CheckState = CheckState.Indeterminate
            Assert.True(form.SoundVolume1.Wave.Mute)
        End Using
    End Sub

    <Fact>
    Public Sub SliderClickSetsItsLineValue()
        ' OnMouseUp is protected, so it is called through reflection to imitate a user releasing
        ' the mouse on the slider after setting its value.
        Dim onMouseUp = GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using form As New Form1()
            form.Show()
            For i = 0 To 5
                Sliders(form)(i).Value = 100 + i
                onMouseUp.Invoke(Sliders(form)(i), {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})
                Assert.Equal(100 + i, Lines(form)(i).Value)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SelectButtonMakesItsSourceTheRecordingSource()
        Using form As New Form1()
            form.Show()
            ' Printed must capture exactly one line, so checking the button has to select the
            ' source and print nothing else, such as a level or a mute change.
            Assert.Equal(Line("Recording source = CD Audio"), Printed(Sub() form.Option1.Checked = True))
            ' Checking Line In clears CD Audio's button, and only the newly checked source is selected.
            Assert.Equal(Line("Recording source = Line In"), Printed(Sub() form.Option3.Checked = True))
            Assert.False(form.Option1.Checked)
            Assert.Equal(Line("Recording source = Microphone"), Printed(Sub() form.Option4.Checked = True))
        End Using
    End Sub

    <Fact>
    Public Sub SetSendsTheTypedNumberToTheRecordingLevel()
        Using form As New Form1()
            form.Show()
            ' Each box gets a different number, so each Set button is shown to read its own box.
            form.txtrecCDaudio.Text = "1234"
            form.txtreclinein.Text = "2345"
            form.txtrecmic.Text = "3456"
            Assert.Equal(Line("CD Audio: Recording level = 1234"), Printed(AddressOf form.Command1.PerformClick))
            Assert.Equal(Line("Line In: Recording level = 2345"), Printed(AddressOf form.Command2.PerformClick))
            Assert.Equal(Line("Microphone: Recording level = 3456"), Printed(AddressOf form.Command3.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub SetConvertsTheTextAsCIntDoes()
        Using form As New Form1()
            form.Show()
            ' Text that CInt cannot convert shows a message and sends nothing.
            Dim boxes = {form.txtrecCDaudio, form.txtreclinein, form.txtrecmic}
            Dim buttons = {form.Command1, form.Command2, form.Command3}
            Dim messages As Integer
            ' A message opened during a click is modal, so PerformClick would not return until the
            ' message closes. This handler closes every open form other than Form1 and counts it.
            Dim onIdle As EventHandler =
                Sub(sender, e)
                    Dim opened = Application.OpenForms(Application.OpenForms.Count - 1)
                    If opened IsNot form Then
                        messages += 1
                        opened.Close()
                    End If
                End Sub
            AddHandler Application.Idle, onIdle
            Try
                For i = 0 To 2
                    ' Empty text, a word and a number above Integer.MaxValue each make CInt fail,
                    ' the last by overflow. Each click is expected to print nothing.
                    For Each typed In {"", "loud", "3000000000"}
                        boxes(i).Text = typed
                        Assert.Equal("", Printed(AddressOf buttons(i).PerformClick))
                    Next
                Next
            Finally
                RemoveHandler Application.Idle, onIdle
            End Try
            ' Three boxes times three bad inputs gives nine clicks, and each click is expected to
            ' show exactly one message.
            Assert.Equal(9, messages)
            ' CInt rounds .5 to the nearest even integer, so 12.5 gives 12 and 13.5 gives 14. This
            ' shows the text is rounded, not truncated.
            form.txtrecCDaudio.Text = "12.5"
            Assert.Equal(Line("CD Audio: Recording level = 12"), Printed(AddressOf form.Command1.PerformClick))
            form.txtrecCDaudio.Text = "13.5"
            Assert.Equal(Line("CD Audio: Recording level = 14"), Printed(AddressOf form.Command1.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub DefInstanceStaysUntilDisposedOrSetToNothing()
        Form1.DefInstance = Nothing
        ' Reading DefInstance after clearing it creates a form, and reading it again returns that
        ' same form.
        Dim first = Form1.DefInstance
        Assert.Same(first, Form1.DefInstance)
        ' Constructing another Form1 does not replace the default instance.
        Using later As New Form1()
            Assert.Same(first, Form1.DefInstance)
        End Using
        ' After the default form is disposed, the next read gives a new form instead of the
        ' disposed one.
        first.Dispose()
        Dim second = Form1.DefInstance
        Assert.NotSame(first, second)
        ' Setting Nothing forces a new instance even though second has not been disposed.
        Form1.DefInstance = Nothing
        Dim third = Form1.DefInstance
        Assert.NotSame(second, third)
        ' These forms came from DefInstance rather than a Using block, so they are disposed here
        ' by hand.
        second.Dispose()
        third.Dispose()
    End Sub
End Class

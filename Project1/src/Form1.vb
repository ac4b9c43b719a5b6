' Links the controls on this form to the SoundVolume1 object, which exposes playback lines
' (master, wave, CD audio, line in, microphone, phone line) and recording-source operations. On
' load, each line's range, level, mute flag and name are copied into a slider, a check box and a
' label. After that, the event handlers push changes back the other way: sliders set levels, check
' boxes set mute, option buttons pick a recording source and buttons send typed recording levels.
' The shared default-instance fields give callers one reusable Form1 through DefInstance.
Option Strict Off
Option Explicit On
Friend Class Form1
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Registers this instance as the default only when no default exists yet. That happens either
	''' because the DefInstance getter is creating it, or because this is the first instance of the
	''' start-up form.
	''' </summary>
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception from the entry-point lookup is swallowed, and the instance is then
				' simply not registered as the default. The form is still initialized normally.
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
#End Region 
#Region "Upgrade Support "
	''' <summary>
	''' Holds the shared default form. It is created lazily by DefInstance and replaced once it has
	''' been disposed.
	''' </summary>
	Private Shared m_vb6FormDefInstance As Form1
	''' <summary>
	''' Set only while the DefInstance getter runs New. It tells the constructor to register the
	''' instance under construction, even when that instance is not the start-up form.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Returns the default form and builds a fresh one whenever the stored instance is missing or
	''' disposed. Callers therefore get a new, empty form after the previous default is closed.
	''' </summary>
	Public Shared Property DefInstance() As Form1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag must be raised before New and lowered after it. Otherwise the
				' constructor's own registration step would skip this instance or wrongly register
				' later ones.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			' Assigning Nothing makes the next Get create a new instance.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
    Private Sub Check5_Click()
    End Sub

    ''' <summary>
    ''' The check box means "muted": Checked sets Mute to True and Unchecked clears it. An
    ''' Indeterminate state falls into the Else branch and also mutes. The other mute handlers below
    ''' follow the same mapping for their own lines.
    ''' </summary>
    Private Sub chkCDAudio_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCDAudio.CheckStateChanged
        If chkCDAudio.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            SoundVolume1.CDAudio.Mute = False
        Else
            SoundVolume1.CDAudio.Mute = True
        End If
    End Sub

    Private Sub ChkLinein_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkLinein.CheckStateChanged
        If ChkLinein.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            SoundVolume1.LineIn.Mute = False
        Else
            SoundVolume1.LineIn.Mute = True
        End If
    End Sub

    Private Sub ChkMasterVolume_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkMasterVolume.CheckStateChanged

        If ChkMasterVolume.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            SoundVolume1.MasterVolume.Mute = False
        Else
            SoundVolume1.MasterVolume.Mute = True
        End If

    End Sub

    Private Sub chkMicrophone_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMicrophone.CheckStateChanged

        If chkMicrophone.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            SoundVolume1.Microphone.Mute = False
        Else
            SoundVolume1.Microphone.Mute = True
        End If

    End Sub

    Private Sub ChkPhoneLine_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkPhoneLine.CheckStateChanged

        If ChkPhoneLine.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            SoundVolume1.PhoneLine.Mute = False
        Else
            SoundVolume1.PhoneLine.Mute = True
        End If

    End Sub
    Private Sub chkreccdaudio_Click()
        Dim Option1, Option3, Option4, Option5, Option6 As Object
        SoundVolume1.RecordCDAudioSelect()
        Option1.Value = 0
        Option3.Value = 0
        Option4.Value = 0
        Option5.Value = 0
        Option6.Value = 0
    End Sub
    Private Sub chkselvideo_Click()
    End Sub
    Private Sub chkreclinein_Click()
        Dim Option1, Option3, Option4, Option5, Option6 As Object
        SoundVolume1.RecordLineInSelect()
        Option1.Value = 0
        Option3.Value = 0
        Option4.Value = 0
        Option5.Value = 0
        Option6.Value = 0
    End Sub
    Private Sub chkrecmic_Click()
        Dim Option1, Option3, Option4, Option5, Option6 As Object
        SoundVolume1.RecordMicSelect()
        Option1.Value = 0
        Option3.Value = 0
        Option4.Value = 0
        Option5.Value = 0
        Option6.Value = 0
    End Sub
    Private Sub chkrecphoneline_Click()
        Dim Option1, Option3, Option4, Option5, Option6, Option7 As Object
        SoundVolume1.RecordPhoneLineSelect()
        Option1.Value = 0
        Option3.Value = 0
        Option4.Value = 0
        Option5.Value = 1
        Option6.Value = 0
        Option7.Value = 0
    End Sub
    Private Sub chkrecsynth_Click()
        Dim Option1, Option3, Option4, Option5, Option6, Option7 As Object
        SoundVolume1.RecordSynthesizerSelect()
        Option1.Value = 0
        Option3.Value = 0
        Option4.Value = 0
        Option5.Value = 0
        Option6.Value = 1
        Option7.Value = 0
    End Sub
    Private Sub chkrecvideo_Click()
        Dim Option1, Option3, Option4, Option5, Option6, Option7 As Object
        Option1.Value = 0
        Option3.Value = 0
        Option4.Value = 0
        Option5.Value = 0
        Option6.Value = 0
        Option7.Value = 1
    End Sub

    Private Sub ChkWave_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkWave.CheckStateChanged

        If ChkWave.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            SoundVolume1.Wave.Mute = False
        Else
            SoundVolume1.Wave.Mute = True
        End If

    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' CInt rounds fractions to even, so "12.5" gives 12 and "13.5" gives 14. The number goes to
        ' the control as typed. The Max and Min labels are for display only. Text that CInt cannot
        ' convert (empty, non-numeric or past Integer's range) leaves the level as it is.
        Try
            SoundVolume1.RecordCDAudioValue(CInt(txtrecCDaudio.Text))
        Catch ex As Exception When TypeOf ex Is InvalidCastException Or TypeOf ex Is OverflowException
            MsgBox("The recording level must be a number from -2147483648 to 2147483647.", MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        ' Same conversion rules as the CD audio value.
        Try
            SoundVolume1.RecordLineInValue(CInt(txtreclinein.Text))
        Catch ex As Exception When TypeOf ex Is InvalidCastException Or TypeOf ex Is OverflowException
            MsgBox("The recording level must be a number from -2147483648 to 2147483647.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        ' Same conversion rules as the CD audio value.
        Try
            SoundVolume1.RecordMicValue(CInt(txtrecmic.Text))
        Catch ex As Exception When TypeOf ex Is InvalidCastException Or TypeOf ex Is OverflowException
            MsgBox("The recording level must be a number from -2147483648 to 2147483647.", MsgBoxStyle.Exclamation)
        End Try

    End Sub
    Private Sub Command4_Click()
        Dim rtn As Object
        SoundVolume1.RecordPhoneLineValue(rtn)
    End Sub
    Private Sub Command5_Click()
        Dim rtn As Object
        SoundVolume1.RecordSynthesizerValue(rtn)

    End Sub
    Private Sub Command7_Click()
    End Sub
    Private Sub Command8_Click()
        SoundVolume1.RecordSynthesizerSelect()
    End Sub

    ''' <summary>
    ''' Reads the current state of every playback line from SoundVolume1 into its controls, then
    ''' fills the recording range labels. No values are written to the lines here except through the
    ''' mute handlers described below.
    ''' </summary>
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' MasterVolume Setting

        SliderMasterVolume.Max = SoundVolume1.MasterVolume.Max
        SliderMasterVolume.Min = SoundVolume1.MasterVolume.Min
        ' The slider's Value is assigned after its Max and Min, so the level is placed within the
        ' line's own bounds rather than the slider's design-time range. The same order is repeated
        ' for every line below.
        SliderMasterVolume.Value = SoundVolume1.MasterVolume.Value
        ' Changing CheckState raises CheckStateChanged. When the loaded mute flag differs from the
        ' designer's state, ChkMasterVolume_CheckStateChanged runs and writes the same flag
        ' straight back to the line.
        If SoundVolume1.MasterVolume.Mute = True Then
            ChkMasterVolume.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkMasterVolume.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        lblMasterVolume.Text = SoundVolume1.MasterVolume.LineName

        ''''''''Wave Setting
        SliderWave.Max = SoundVolume1.Wave.Max
        SliderWave.Min = SoundVolume1.Wave.Min
        SliderWave.Value = SoundVolume1.Wave.Value
        If SoundVolume1.Wave.Mute = True Then
            ChkWave.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkWave.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        ' Each label shows the name reported by the line itself, not a fixed caption.
        lblwave.Text = SoundVolume1.Wave.LineName
        '''''CDAudio Setting
        SliderCDAudio.Max = SoundVolume1.CDAudio.Max
        SliderCDAudio.Min = SoundVolume1.CDAudio.Min
        SliderCDAudio.Value = SoundVolume1.CDAudio.Value
        If SoundVolume1.CDAudio.Mute = True Then
            chkCDAudio.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkCDAudio.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        lblCDAudio.Text = SoundVolume1.CDAudio.LineName
        '''Line In Setting
        SliderLinein.Max = SoundVolume1.LineIn.Max
        SliderLinein.Min = SoundVolume1.LineIn.Min
        SliderLinein.Value = SoundVolume1.LineIn.Value
        If SoundVolume1.LineIn.Mute = True Then
            ChkLinein.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkLinein.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        lbllinein.Text = SoundVolume1.LineIn.LineName
        ''''Microphone Setting
        SliderMicrophone.Max = SoundVolume1.Microphone.Max
        SliderMicrophone.Min = SoundVolume1.Microphone.Min
        SliderMicrophone.Value = SoundVolume1.Microphone.Value
        If SoundVolume1.Microphone.Mute = True Then
            chkMicrophone.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkMicrophone.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        lblMicrophone.Text = SoundVolume1.Microphone.LineName
        '''Phone Line Setting
        SliderPhoneLine.Max = SoundVolume1.PhoneLine.Max
        SliderPhoneLine.Min = SoundVolume1.PhoneLine.Min
        SliderPhoneLine.Value = SoundVolume1.PhoneLine.Value
        If SoundVolume1.PhoneLine.Mute = True Then
            ChkPhoneLine.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkPhoneLine.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        lblPhoneLine.Text = SoundVolume1.PhoneLine.LineName


        ''''''''''''Recording Control Setting'''''''''''''''

        lblmaxcdaudio.Text = CStr(SoundVolume1.RecordCDAudioMax)
        ' Only the CD audio, line-in and microphone recording sources get Max and Min labels. They
        ' are filled with CStr text and take no part in the conversion done by the Command
        ' buttons.
        lblmincdaudio.Text = CStr(SoundVolume1.RecordCDAudioMin)
        lblmaxlinein.Text = CStr(SoundVolume1.RecordLineInMax)
        lblminlinein.Text = CStr(SoundVolume1.RecordLineInMin)
        lblmaxmic.Text = CStr(SoundVolume1.RecordMicMax)
        lblminmic.Text = CStr(SoundVolume1.RecordMicMin)


    End Sub


    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        ' CheckedChanged is raised for the button being cleared as well as the one being set.
        ' Switching from Option1 to Option3 fires both handlers, but only Option3's handler passes
        ' this test and selects a source. Checked is read late-bound, which relies on Option
        ' Strict Off.
        If eventSender.Checked Then
            SoundVolume1.RecordCDAudioSelect()
        End If
    End Sub

    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
        If eventSender.Checked Then
            SoundVolume1.RecordLineInSelect()
        End If

    End Sub

    Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
        If eventSender.Checked Then
            SoundVolume1.RecordMicSelect()
        End If
    End Sub
    ''' <summary>
    ''' Selects the phone line as the recording source directly, with no event arguments and no
    ''' Checked test, unlike the Option1 to Option4 handlers.
    ''' </summary>
    Private Sub Option5_Click()
        SoundVolume1.RecordPhoneLineSelect()
    End Sub
    Private Sub Option6_Click()
        SoundVolume1.RecordSynthesizerSelect()
    End Sub
    Private Sub Option7_Click()
    End Sub

    ''' <summary>
    ''' The slider's current position is copied to the CD audio level each time ClickEvent fires,
    ''' with no conversion or range check in this handler. The handlers for the other sliders do the
    ''' same for their own lines.
    ''' </summary>
    Private Sub SliderCDAudio_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SliderCDAudio.ClickEvent
        SoundVolume1.CDAudio.Value = SliderCDAudio.Value
    End Sub

    Private Sub SliderLinein_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SliderLinein.ClickEvent
        SoundVolume1.LineIn.Value = SliderLinein.Value
    End Sub

    Private Sub SliderMasterVolume_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SliderMasterVolume.ClickEvent
        SoundVolume1.MasterVolume.Value = SliderMasterVolume.Value
    End Sub

    Private Sub SliderMicrophone_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SliderMicrophone.ClickEvent
        SoundVolume1.Microphone.Value = SliderMicrophone.Value
    End Sub

    Private Sub SliderPhoneLine_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SliderPhoneLine.ClickEvent
        SoundVolume1.PhoneLine.Value = SliderPhoneLine.Value
    End Sub

    Private Sub SliderWave_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SliderWave.ClickEvent
        SoundVolume1.Wave.Value = SliderWave.Value
    End Sub

    Private Sub Frame1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame1.Enter

    End Sub
End Class

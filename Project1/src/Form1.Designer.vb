Partial Class Form1
	Inherits System.Windows.Forms.Form
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    Public WithEvents Option4 As System.Windows.Forms.RadioButton
    Public WithEvents Option3 As System.Windows.Forms.RadioButton
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents txtrecmic As System.Windows.Forms.TextBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents txtreclinein As System.Windows.Forms.TextBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents txtrecCDaudio As System.Windows.Forms.TextBox
    Public WithEvents lblminmic As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents lblmaxmic As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents lblminlinein As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents lblmaxlinein As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents lblmincdaudio As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblmaxcdaudio As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblMasterVolume As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents ChkPhoneLine As System.Windows.Forms.CheckBox
    Public WithEvents chkMicrophone As System.Windows.Forms.CheckBox
    Public WithEvents ChkLinein As System.Windows.Forms.CheckBox
    Public WithEvents chkCDAudio As System.Windows.Forms.CheckBox
    Public WithEvents ChkWave As System.Windows.Forms.CheckBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents ChkMasterVolume As System.Windows.Forms.CheckBox
    Public WithEvents SliderMasterVolume As AxMSComctlLib.AxSlider
    Public WithEvents SoundVolume1 As AxSOUNDVOLUMELib.AxSoundVolume
    Public WithEvents SliderWave As AxMSComctlLib.AxSlider
    Public WithEvents SliderPhoneLine As AxMSComctlLib.AxSlider
    Public WithEvents SliderCDAudio As AxMSComctlLib.AxSlider
    Public WithEvents SliderLinein As AxMSComctlLib.AxSlider
    Public WithEvents SliderMicrophone As AxMSComctlLib.AxSlider
    Public WithEvents lblwave As System.Windows.Forms.Label
    Public WithEvents lblCDAudio As System.Windows.Forms.Label
    Public WithEvents lbllinein As System.Windows.Forms.Label
    Public WithEvents lblMicrophone As System.Windows.Forms.Label
    Public WithEvents lblPhoneLine As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Option4 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Command3 = New System.Windows.Forms.Button
        Me.txtrecmic = New System.Windows.Forms.TextBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.txtreclinein = New System.Windows.Forms.TextBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.txtrecCDaudio = New System.Windows.Forms.TextBox
        Me.lblminmic = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblmaxmic = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblminlinein = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblmaxlinein = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblmincdaudio = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblmaxcdaudio = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ChkPhoneLine = New System.Windows.Forms.CheckBox
        Me.chkMicrophone = New System.Windows.Forms.CheckBox
        Me.ChkLinein = New System.Windows.Forms.CheckBox
        Me.chkCDAudio = New System.Windows.Forms.CheckBox
        Me.ChkWave = New System.Windows.Forms.CheckBox
        Me.ChkMasterVolume = New System.Windows.Forms.CheckBox
        Me.SliderMasterVolume = New AxMSComctlLib.AxSlider
        Me.SoundVolume1 = New AxSOUNDVOLUMELib.AxSoundVolume
        Me.SliderWave = New AxMSComctlLib.AxSlider
        Me.SliderCDAudio = New AxMSComctlLib.AxSlider
        Me.SliderLinein = New AxMSComctlLib.AxSlider
        Me.SliderMicrophone = New AxMSComctlLib.AxSlider
        Me.SliderPhoneLine = New AxMSComctlLib.AxSlider
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.lblMasterVolume = New System.Windows.Forms.Label
        Me.lblwave = New System.Windows.Forms.Label
        Me.lblCDAudio = New System.Windows.Forms.Label
        Me.lbllinein = New System.Windows.Forms.Label
        Me.lblMicrophone = New System.Windows.Forms.Label
        Me.lblPhoneLine = New System.Windows.Forms.Label
        Me.Frame2.SuspendLayout()
        CType(Me.SliderMasterVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundVolume1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SliderWave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SliderCDAudio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SliderLinein, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SliderMicrophone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SliderPhoneLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Option4)
        Me.Frame2.Controls.Add(Me.Option3)
        Me.Frame2.Controls.Add(Me.Option1)
        Me.Frame2.Controls.Add(Me.Command3)
        Me.Frame2.Controls.Add(Me.txtrecmic)
        Me.Frame2.Controls.Add(Me.Command2)
        Me.Frame2.Controls.Add(Me.txtreclinein)
        Me.Frame2.Controls.Add(Me.Command1)
        Me.Frame2.Controls.Add(Me.txtrecCDaudio)
        Me.Frame2.Controls.Add(Me.lblminmic)
        Me.Frame2.Controls.Add(Me.Label15)
        Me.Frame2.Controls.Add(Me.lblmaxmic)
        Me.Frame2.Controls.Add(Me.Label13)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.Label11)
        Me.Frame2.Controls.Add(Me.lblminlinein)
        Me.Frame2.Controls.Add(Me.Label9)
        Me.Frame2.Controls.Add(Me.lblmaxlinein)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.lblmincdaudio)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Controls.Add(Me.lblmaxcdaudio)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.Label2)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(24, 360)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(529, 97)
        Me.Frame2.TabIndex = 20
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Recording Control"
        '
        'Option4
        '
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(240, 64)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(57, 17)
        Me.Option4.TabIndex = 47
        Me.Option4.TabStop = True
        Me.Option4.Text = "Select"
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(240, 40)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(57, 17)
        Me.Option3.TabIndex = 46
        Me.Option3.TabStop = True
        Me.Option3.Text = "Select"
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(240, 16)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(57, 17)
        Me.Option1.TabIndex = 45
        Me.Option1.TabStop = True
        Me.Option1.Text = "Select"
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(192, 64)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(32, 17)
        Me.Command3.TabIndex = 40
        Me.Command3.Text = "Set"
        '
        'txtrecmic
        '
        Me.txtrecmic.AcceptsReturn = True
        Me.txtrecmic.AutoSize = False
        Me.txtrecmic.BackColor = System.Drawing.SystemColors.Window
        Me.txtrecmic.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtrecmic.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrecmic.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtrecmic.Location = New System.Drawing.Point(128, 64)
        Me.txtrecmic.MaxLength = 0
        Me.txtrecmic.Name = "txtrecmic"
        Me.txtrecmic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtrecmic.Size = New System.Drawing.Size(57, 18)
        Me.txtrecmic.TabIndex = 39
        Me.txtrecmic.Text = "0"
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(192, 40)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(32, 17)
        Me.Command2.TabIndex = 32
        Me.Command2.Text = "Set"
        '
        'txtreclinein
        '
        Me.txtreclinein.AcceptsReturn = True
        Me.txtreclinein.AutoSize = False
        Me.txtreclinein.BackColor = System.Drawing.SystemColors.Window
        Me.txtreclinein.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtreclinein.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreclinein.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtreclinein.Location = New System.Drawing.Point(128, 40)
        Me.txtreclinein.MaxLength = 0
        Me.txtreclinein.Name = "txtreclinein"
        Me.txtreclinein.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtreclinein.Size = New System.Drawing.Size(57, 18)
        Me.txtreclinein.TabIndex = 31
        Me.txtreclinein.Text = "0"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(192, 16)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(32, 17)
        Me.Command1.TabIndex = 24
        Me.Command1.Text = "Set"
        '
        'txtrecCDaudio
        '
        Me.txtrecCDaudio.AcceptsReturn = True
        Me.txtrecCDaudio.AutoSize = False
        Me.txtrecCDaudio.BackColor = System.Drawing.SystemColors.Window
        Me.txtrecCDaudio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtrecCDaudio.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrecCDaudio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtrecCDaudio.Location = New System.Drawing.Point(128, 16)
        Me.txtrecCDaudio.MaxLength = 0
        Me.txtrecCDaudio.Name = "txtrecCDaudio"
        Me.txtrecCDaudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtrecCDaudio.Size = New System.Drawing.Size(57, 18)
        Me.txtrecCDaudio.TabIndex = 22
        Me.txtrecCDaudio.Text = "0"
        '
        'lblminmic
        '
        Me.lblminmic.BackColor = System.Drawing.SystemColors.Control
        Me.lblminmic.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblminmic.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblminmic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblminmic.Location = New System.Drawing.Point(440, 64)
        Me.lblminmic.Name = "lblminmic"
        Me.lblminmic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblminmic.Size = New System.Drawing.Size(33, 17)
        Me.lblminmic.TabIndex = 44
        Me.lblminmic.Text = "0"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(408, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(25, 17)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "Min"
        '
        'lblmaxmic
        '
        Me.lblmaxmic.BackColor = System.Drawing.SystemColors.Control
        Me.lblmaxmic.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblmaxmic.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmaxmic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmaxmic.Location = New System.Drawing.Point(352, 64)
        Me.lblmaxmic.Name = "lblmaxmic"
        Me.lblmaxmic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblmaxmic.Size = New System.Drawing.Size(40, 17)
        Me.lblmaxmic.TabIndex = 42
        Me.lblmaxmic.Text = "0"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(304, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(33, 17)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Max"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(88, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(33, 17)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Value"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(16, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(64, 25)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Microphone"
        '
        'lblminlinein
        '
        Me.lblminlinein.BackColor = System.Drawing.SystemColors.Control
        Me.lblminlinein.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblminlinein.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblminlinein.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblminlinein.Location = New System.Drawing.Point(440, 40)
        Me.lblminlinein.Name = "lblminlinein"
        Me.lblminlinein.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblminlinein.Size = New System.Drawing.Size(33, 17)
        Me.lblminlinein.TabIndex = 36
        Me.lblminlinein.Text = "0"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(408, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(25, 17)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Min"
        '
        'lblmaxlinein
        '
        Me.lblmaxlinein.BackColor = System.Drawing.SystemColors.Control
        Me.lblmaxlinein.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblmaxlinein.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmaxlinein.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmaxlinein.Location = New System.Drawing.Point(352, 40)
        Me.lblmaxlinein.Name = "lblmaxlinein"
        Me.lblmaxlinein.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblmaxlinein.Size = New System.Drawing.Size(40, 17)
        Me.lblmaxlinein.TabIndex = 34
        Me.lblmaxlinein.Text = "0"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(304, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(33, 17)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Max"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(88, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(33, 17)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Value"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(49, 25)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Line In"
        '
        'lblmincdaudio
        '
        Me.lblmincdaudio.BackColor = System.Drawing.SystemColors.Control
        Me.lblmincdaudio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblmincdaudio.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmincdaudio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmincdaudio.Location = New System.Drawing.Point(440, 16)
        Me.lblmincdaudio.Name = "lblmincdaudio"
        Me.lblmincdaudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblmincdaudio.Size = New System.Drawing.Size(33, 17)
        Me.lblmincdaudio.TabIndex = 28
        Me.lblmincdaudio.Text = "0"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(408, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(25, 17)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Min"
        '
        'lblmaxcdaudio
        '
        Me.lblmaxcdaudio.BackColor = System.Drawing.SystemColors.Control
        Me.lblmaxcdaudio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblmaxcdaudio.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmaxcdaudio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmaxcdaudio.Location = New System.Drawing.Point(352, 16)
        Me.lblmaxcdaudio.Name = "lblmaxcdaudio"
        Me.lblmaxcdaudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblmaxcdaudio.Size = New System.Drawing.Size(40, 17)
        Me.lblmaxcdaudio.TabIndex = 26
        Me.lblmaxcdaudio.Text = "0"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(304, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(33, 17)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Max"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(88, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(33, 17)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Value"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(56, 25)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "CD Audio"
        '
        'ChkPhoneLine
        '
        Me.ChkPhoneLine.BackColor = System.Drawing.SystemColors.Control
        Me.ChkPhoneLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkPhoneLine.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPhoneLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkPhoneLine.Location = New System.Drawing.Point(440, 72)
        Me.ChkPhoneLine.Name = "ChkPhoneLine"
        Me.ChkPhoneLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkPhoneLine.Size = New System.Drawing.Size(65, 25)
        Me.ChkPhoneLine.TabIndex = 11
        Me.ChkPhoneLine.Text = "Mute"
        '
        'chkMicrophone
        '
        Me.chkMicrophone.BackColor = System.Drawing.SystemColors.Control
        Me.chkMicrophone.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMicrophone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMicrophone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMicrophone.Location = New System.Drawing.Point(360, 72)
        Me.chkMicrophone.Name = "chkMicrophone"
        Me.chkMicrophone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMicrophone.Size = New System.Drawing.Size(65, 25)
        Me.chkMicrophone.TabIndex = 9
        Me.chkMicrophone.Text = "Mute"
        '
        'ChkLinein
        '
        Me.ChkLinein.BackColor = System.Drawing.SystemColors.Control
        Me.ChkLinein.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkLinein.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkLinein.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkLinein.Location = New System.Drawing.Point(280, 72)
        Me.ChkLinein.Name = "ChkLinein"
        Me.ChkLinein.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkLinein.Size = New System.Drawing.Size(65, 25)
        Me.ChkLinein.TabIndex = 7
        Me.ChkLinein.Text = "Mute"
        '
        'chkCDAudio
        '
        Me.chkCDAudio.BackColor = System.Drawing.SystemColors.Control
        Me.chkCDAudio.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCDAudio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCDAudio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCDAudio.Location = New System.Drawing.Point(208, 72)
        Me.chkCDAudio.Name = "chkCDAudio"
        Me.chkCDAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCDAudio.Size = New System.Drawing.Size(65, 25)
        Me.chkCDAudio.TabIndex = 5
        Me.chkCDAudio.Text = "Mute"
        '
        'ChkWave
        '
        Me.ChkWave.BackColor = System.Drawing.SystemColors.Control
        Me.ChkWave.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkWave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkWave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkWave.Location = New System.Drawing.Point(128, 72)
        Me.ChkWave.Name = "ChkWave"
        Me.ChkWave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkWave.Size = New System.Drawing.Size(65, 25)
        Me.ChkWave.TabIndex = 4
        Me.ChkWave.Text = "Mute"
        '
        'ChkMasterVolume
        '
        Me.ChkMasterVolume.BackColor = System.Drawing.SystemColors.Control
        Me.ChkMasterVolume.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkMasterVolume.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMasterVolume.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkMasterVolume.Location = New System.Drawing.Point(48, 72)
        Me.ChkMasterVolume.Name = "ChkMasterVolume"
        Me.ChkMasterVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkMasterVolume.Size = New System.Drawing.Size(65, 25)
        Me.ChkMasterVolume.TabIndex = 2
        Me.ChkMasterVolume.Text = "Mute"
        '
        'SliderMasterVolume
        '
        Me.SliderMasterVolume.Location = New System.Drawing.Point(48, 112)
        Me.SliderMasterVolume.Name = "SliderMasterVolume"
        Me.SliderMasterVolume.OcxState = CType(resources.GetObject("SliderMasterVolume.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SliderMasterVolume.Size = New System.Drawing.Size(45, 233)
        Me.SliderMasterVolume.TabIndex = 1
        '
        'SoundVolume1
        '
        Me.SoundVolume1.Enabled = True
        Me.SoundVolume1.Location = New System.Drawing.Point(456, 8)
        Me.SoundVolume1.Name = "SoundVolume1"
        Me.SoundVolume1.OcxState = CType(resources.GetObject("SoundVolume1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SoundVolume1.Size = New System.Drawing.Size(100, 50)
        Me.SoundVolume1.TabIndex = 0
        '
        'SliderWave
        '
        Me.SliderWave.Location = New System.Drawing.Point(136, 112)
        Me.SliderWave.Name = "SliderWave"
        Me.SliderWave.OcxState = CType(resources.GetObject("SliderWave.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SliderWave.Size = New System.Drawing.Size(45, 233)
        Me.SliderWave.TabIndex = 3
        '
        'SliderCDAudio
        '
        Me.SliderCDAudio.Location = New System.Drawing.Point(208, 112)
        Me.SliderCDAudio.Name = "SliderCDAudio"
        Me.SliderCDAudio.OcxState = CType(resources.GetObject("SliderCDAudio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SliderCDAudio.Size = New System.Drawing.Size(45, 233)
        Me.SliderCDAudio.TabIndex = 6
        '
        'SliderLinein
        '
        Me.SliderLinein.Location = New System.Drawing.Point(280, 112)
        Me.SliderLinein.Name = "SliderLinein"
        Me.SliderLinein.OcxState = CType(resources.GetObject("SliderLinein.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SliderLinein.Size = New System.Drawing.Size(45, 233)
        Me.SliderLinein.TabIndex = 8
        '
        'SliderMicrophone
        '
        Me.SliderMicrophone.Location = New System.Drawing.Point(352, 112)
        Me.SliderMicrophone.Name = "SliderMicrophone"
        Me.SliderMicrophone.OcxState = CType(resources.GetObject("SliderMicrophone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SliderMicrophone.Size = New System.Drawing.Size(45, 233)
        Me.SliderMicrophone.TabIndex = 10
        '
        'SliderPhoneLine
        '
        Me.SliderPhoneLine.Location = New System.Drawing.Point(440, 112)
        Me.SliderPhoneLine.Name = "SliderPhoneLine"
        Me.SliderPhoneLine.OcxState = CType(resources.GetObject("SliderPhoneLine.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SliderPhoneLine.Size = New System.Drawing.Size(45, 233)
        Me.SliderPhoneLine.TabIndex = 12
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.lblMasterVolume)
        Me.Frame1.Controls.Add(Me.lblwave)
        Me.Frame1.Controls.Add(Me.lblCDAudio)
        Me.Frame1.Controls.Add(Me.lbllinein)
        Me.Frame1.Controls.Add(Me.lblMicrophone)
        Me.Frame1.Controls.Add(Me.lblPhoneLine)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(24, 16)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(529, 337)
        Me.Frame1.TabIndex = 13
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Volume Control"
        '
        'lblMasterVolume
        '
        Me.lblMasterVolume.BackColor = System.Drawing.SystemColors.Control
        Me.lblMasterVolume.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMasterVolume.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMasterVolume.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMasterVolume.Location = New System.Drawing.Point(16, 16)
        Me.lblMasterVolume.Name = "lblMasterVolume"
        Me.lblMasterVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMasterVolume.Size = New System.Drawing.Size(89, 25)
        Me.lblMasterVolume.TabIndex = 19
        '
        'lblwave
        '
        Me.lblwave.BackColor = System.Drawing.SystemColors.Control
        Me.lblwave.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblwave.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblwave.Location = New System.Drawing.Point(120, 16)
        Me.lblwave.Name = "lblwave"
        Me.lblwave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblwave.Size = New System.Drawing.Size(49, 25)
        Me.lblwave.TabIndex = 18
        '
        'lblCDAudio
        '
        Me.lblCDAudio.BackColor = System.Drawing.SystemColors.Control
        Me.lblCDAudio.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCDAudio.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCDAudio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCDAudio.Location = New System.Drawing.Point(184, 16)
        Me.lblCDAudio.Name = "lblCDAudio"
        Me.lblCDAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCDAudio.Size = New System.Drawing.Size(73, 25)
        Me.lblCDAudio.TabIndex = 17
        '
        'lbllinein
        '
        Me.lbllinein.BackColor = System.Drawing.SystemColors.Control
        Me.lbllinein.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbllinein.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllinein.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllinein.Location = New System.Drawing.Point(256, 16)
        Me.lbllinein.Name = "lbllinein"
        Me.lbllinein.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllinein.Size = New System.Drawing.Size(65, 25)
        Me.lbllinein.TabIndex = 16
        '
        'lblMicrophone
        '
        Me.lblMicrophone.BackColor = System.Drawing.SystemColors.Control
        Me.lblMicrophone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMicrophone.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMicrophone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMicrophone.Location = New System.Drawing.Point(328, 16)
        Me.lblMicrophone.Name = "lblMicrophone"
        Me.lblMicrophone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMicrophone.Size = New System.Drawing.Size(73, 25)
        Me.lblMicrophone.TabIndex = 15
        '
        'lblPhoneLine
        '
        Me.lblPhoneLine.BackColor = System.Drawing.SystemColors.Control
        Me.lblPhoneLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPhoneLine.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhoneLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPhoneLine.Location = New System.Drawing.Point(408, 16)
        Me.lblPhoneLine.Name = "lblPhoneLine"
        Me.lblPhoneLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPhoneLine.Size = New System.Drawing.Size(73, 25)
        Me.lblPhoneLine.TabIndex = 14
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(4, 11)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(560, 472)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.ChkPhoneLine)
        Me.Controls.Add(Me.chkMicrophone)
        Me.Controls.Add(Me.ChkLinein)
        Me.Controls.Add(Me.chkCDAudio)
        Me.Controls.Add(Me.ChkWave)
        Me.Controls.Add(Me.ChkMasterVolume)
        Me.Controls.Add(Me.SliderMasterVolume)
        Me.Controls.Add(Me.SoundVolume1)
        Me.Controls.Add(Me.SliderWave)
        Me.Controls.Add(Me.SliderCDAudio)
        Me.Controls.Add(Me.SliderLinein)
        Me.Controls.Add(Me.SliderMicrophone)
        Me.Controls.Add(Me.SliderPhoneLine)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "SoundVolume ActiveX Control"
        Me.Frame2.ResumeLayout(False)
        CType(Me.SliderMasterVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoundVolume1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SliderWave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SliderCDAudio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SliderLinein, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SliderMicrophone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SliderPhoneLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

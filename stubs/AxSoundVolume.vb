' Stand-in for the SoundVolume ActiveX control (AxSOUNDVOLUMELib.AxSoundVolume) and the sound card
' behind it: there is no COM and no sound card here. The mixer is held in memory, and each change
' that reaches it is written as one line on standard output.
Namespace AxSOUNDVOLUMELib
    Public Class AxSoundVolume
        Inherits System.Windows.Forms.Control
        Implements SOUNDVOLUMELib._DSoundVolume, System.ComponentModel.ISupportInitialize

        ' The range of the Windows mixer's volume controls.
        Friend Const LevelMinimum As Integer = 0
        Friend Const LevelMaximum As Integer = 65535

        Private m_RecordSource As String
        Private ReadOnly m_RecordLevels As New System.Collections.Generic.Dictionary(Of String, Integer)
        Private ReadOnly m_Speakers As String() = {"Speakers", "Headphones"}
        Private ReadOnly m_Microphones As String() = {"Microphone", "Line In"}
        ' Volume, left balance and right balance of each device, from 0 to 1.
        Private ReadOnly m_DeviceLevels As New System.Collections.Generic.Dictionary(Of String, Single())
        Private Shared ReadOnly DeviceLevelNames As String() = {"Volume", "Left balance", "Right balance"}
        Private m_CurrentDevice As String

        Public Sub New()
            ' The control draws nothing at run time.
            Visible = False
            For Each device As String In System.Linq.Enumerable.Concat(m_Speakers, m_Microphones)
                m_DeviceLevels(device) = New Single() {1, 1, 1}
            Next
        End Sub

        ''' <summary>
        ''' OcxState is only stored here and nothing reads it back, whereas a wrapper built on
        ''' AxHost uses the state set through OcxState to restore the ActiveX control's saved
        ''' properties.
        ''' </summary>
        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public ReadOnly Property MasterVolume As New MixerLine("Master Volume")
        Public ReadOnly Property Wave As New MixerLine("Wave")
        Public ReadOnly Property CDAudio As New MixerLine("CD Audio")
        Public ReadOnly Property LineIn As New MixerLine("Line In")
        Public ReadOnly Property Microphone As New MixerLine("Microphone")
        Public ReadOnly Property PhoneLine As New MixerLine("Phone Line")

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private Sub RecordSelect(ByVal source As String)
            m_RecordSource = source
            System.Console.WriteLine("Recording source = " & source)
        End Sub

        ' The device keeps a recording level within its range.
        Private Sub RecordValue(ByVal source As String, ByVal value As Integer)
            m_RecordLevels(source) = System.Math.Min(System.Math.Max(value, LevelMinimum), LevelMaximum)
            System.Console.WriteLine(source & ": Recording level = " & m_RecordLevels(source))
        End Sub

        Public Sub RecordCDAudioSelect() Implements SOUNDVOLUMELib._DSoundVolume.RecordCDAudioSelect
            RecordSelect("CD Audio")
        End Sub

        Public Sub RecordLineInSelect() Implements SOUNDVOLUMELib._DSoundVolume.RecordLineInSelect
            RecordSelect("Line In")
        End Sub

        Public Sub RecordMicSelect() Implements SOUNDVOLUMELib._DSoundVolume.RecordMicSelect
            RecordSelect("Microphone")
        End Sub

        Public Sub RecordPhoneLineSelect() Implements SOUNDVOLUMELib._DSoundVolume.RecordPhoneLineSelect
            RecordSelect("Phone Line")
        End Sub

        Public Sub RecordSynthesizerSelect() Implements SOUNDVOLUMELib._DSoundVolume.RecordSynthesizerSelect
            RecordSelect("Synthesizer")
        End Sub

        Public Sub RecordCDAudioValue(ByVal iValue As Integer) Implements SOUNDVOLUMELib._DSoundVolume.RecordCDAudioValue
            RecordValue("CD Audio", iValue)
        End Sub

        Public Sub RecordLineInValue(ByVal iValue As Integer) Implements SOUNDVOLUMELib._DSoundVolume.RecordLineInValue
            RecordValue("Line In", iValue)
        End Sub

        Public Sub RecordMicValue(ByVal iValue As Integer) Implements SOUNDVOLUMELib._DSoundVolume.RecordMicValue
            RecordValue("Microphone", iValue)
        End Sub

        Public Sub RecordPhoneLineValue(ByVal iValue As Integer) Implements SOUNDVOLUMELib._DSoundVolume.RecordPhoneLineValue
            RecordValue("Phone Line", iValue)
        End Sub

        Public Sub RecordSynthesizerValue(ByVal iValue As Short) Implements SOUNDVOLUMELib._DSoundVolume.RecordSynthesizerValue
            RecordValue("Synthesizer", iValue)
        End Sub

        Public Function RecordCDAudioMax() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordCDAudioMax
            Return LevelMaximum
        End Function

        Public Function RecordCDAudioMin() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordCDAudioMin
            Return LevelMinimum
        End Function

        Public Function RecordLineInMax() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordLineInMax
            Return LevelMaximum
        End Function

        Public Function RecordLineInMin() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordLineInMin
            Return LevelMinimum
        End Function

        Public Function RecordMicMax() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordMicMax
            Return LevelMaximum
        End Function

        Public Function RecordMicMin() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordMicMin
            Return LevelMinimum
        End Function

        Public Function RecordPhoneLineMax() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordPhoneLineMax
            Return LevelMaximum
        End Function

        Public Function RecordPhoneLineMin() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordPhoneLineMin
            Return LevelMinimum
        End Function

        Public Function RecordSynthesizerMax() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordSynthesizerMax
            Return LevelMaximum
        End Function

        Public Function RecordSynthesizerMin() As Integer Implements SOUNDVOLUMELib._DSoundVolume.RecordSynthesizerMin
            Return LevelMinimum
        End Function

        ' The Vista and Windows 7 audio devices exist from Windows NT 6.0 on.
        Public Function IsVistaWindows7() As Boolean Implements SOUNDVOLUMELib._DSoundVolume.IsVistaWindows7
            Return System.Environment.OSVersion.Platform = System.PlatformID.Win32NT AndAlso System.Environment.OSVersion.Version.Major >= 6
        End Function

        Public Function W7GetSpeakersCount() As Short Implements SOUNDVOLUMELib._DSoundVolume.W7GetSpeakersCount
            Return CShort(m_Speakers.Length)
        End Function

        Public Function W7GetSpeakersName(ByVal iIndex As Short) As String Implements SOUNDVOLUMELib._DSoundVolume.W7GetSpeakersName
            Return m_Speakers(iIndex)
        End Function

        Public Function W7GetMicrophonesCount() As Short Implements SOUNDVOLUMELib._DSoundVolume.W7GetMicrophonesCount
            Return CShort(m_Microphones.Length)
        End Function

        Public Function W7GetMicrophonesName(ByVal iIndex As Short) As String Implements SOUNDVOLUMELib._DSoundVolume.W7GetMicrophonesName
            Return m_Microphones(iIndex)
        End Function

        Public Function W7SetCurrentDevice(ByVal strDeviceName As String) As Boolean Implements SOUNDVOLUMELib._DSoundVolume.W7SetCurrentDevice
            If Not m_DeviceLevels.ContainsKey(strDeviceName) Then
                Return False
            End If
            m_CurrentDevice = strDeviceName
            Return True
        End Function

        Private Function DeviceLevel(ByVal index As Integer) As Single
            If m_CurrentDevice Is Nothing Then
                Return 0
            End If
            Return m_DeviceLevels(m_CurrentDevice)(index)
        End Function

        Private Function SetDeviceLevel(ByVal index As Integer, ByVal value As Single) As Boolean
            If m_CurrentDevice Is Nothing OrElse Not (value >= 0 AndAlso value <= 1) Then
                Return False
            End If
            m_DeviceLevels(m_CurrentDevice)(index) = value
            System.Console.WriteLine(m_CurrentDevice & ": " & DeviceLevelNames(index) & " = " & value)
            Return True
        End Function

        Public Function W7GetDeviceVolume() As Single Implements SOUNDVOLUMELib._DSoundVolume.W7GetDeviceVolume
            Return DeviceLevel(0)
        End Function

        Public Function W7GetDeviceLeftBalance() As Single Implements SOUNDVOLUMELib._DSoundVolume.W7GetDeviceLeftBalance
            Return DeviceLevel(1)
        End Function

        Public Function W7GetDeviceRightBalance() As Single Implements SOUNDVOLUMELib._DSoundVolume.W7GetDeviceRightBalance
            Return DeviceLevel(2)
        End Function

        Public Function W7SetDeviceVolume(ByVal iVolume As Single) As Boolean Implements SOUNDVOLUMELib._DSoundVolume.W7SetDeviceVolume
            Return SetDeviceLevel(0, iVolume)
        End Function

        Public Function W7SetDeviceLeftBalance(ByVal iBalance As Single) As Boolean Implements SOUNDVOLUMELib._DSoundVolume.W7SetDeviceLeftBalance
            Return SetDeviceLevel(1, iBalance)
        End Function

        Public Function W7SetDeviceRightBalance(ByVal iBalance As Single) As Boolean Implements SOUNDVOLUMELib._DSoundVolume.W7SetDeviceRightBalance
            Return SetDeviceLevel(2, iBalance)
        End Function

        Public Sub AboutBox() Implements SOUNDVOLUMELib._DSoundVolume.AboutBox
            System.Windows.Forms.MessageBox.Show("SoundVolume ActiveX Control", "About SoundVolume")
        End Sub
    End Class

    ' One line of the stand-in's mixer.
    Public Class MixerLine
        Private m_Value As Integer = 32768
        Private m_Mute As Boolean

        Public Sub New(ByVal name As String)
            LineName = name
        End Sub

        Public ReadOnly Property LineName As String
        Public ReadOnly Property Min As Integer = AxSoundVolume.LevelMinimum
        Public ReadOnly Property Max As Integer = AxSoundVolume.LevelMaximum

        Public Property Value As Integer
            Get
                Return m_Value
            End Get
            Set(ByVal value As Integer)
                m_Value = value
                System.Console.WriteLine(LineName & ": Value = " & value)
            End Set
        End Property

        Public Property Mute As Boolean
            Get
                Return m_Mute
            End Get
            Set(ByVal value As Boolean)
                m_Mute = value
                System.Console.WriteLine(LineName & ": Mute = " & value)
            End Set
        End Property
    End Class
End Namespace

' Declares the window class as a Windows Forms Form split across partial parts, and holds the
' state those parts share. That state comes in three kinds: arrays that group related controls,
' plain string and number fields, and designer-managed control references. The arrays and value
' fields are only declared here, so they stay Nothing or zero until another part of the class
' assigns them. The WithEvents fields are what event handlers with Handles clauses attach to. The
' DesignerGenerated attribute marks the class as maintained by the Windows Forms designer, so
' designer-owned members may be rewritten whenever the form is edited there.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class PC_Host
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Arrays declared without bounds stay Nothing until assigned, so indexing any of them before
    ''' it is built raises a NullReferenceException. Any loop over these arrays must run only after
    ''' they are populated.
    ''' </summary>
    Private TextBox_SoundROM() As TextBox
    Private TextBox_KEYCODE() As TextBox
    Private ComboBox_Serial_WriteAddress() As ComboBox
    Private TextBox_comment_add() As TextBox


    ''' <summary>
    ''' Each channel has its own separate array of combo boxes for sequence number and for repeat.
    ''' Filling or resizing the CH0 array does nothing to the CH1 array, so code that handles both
    ''' channels must update each one.
    ''' </summary>
    Private ComboBox_Standalone_SeqNo_CH0() As ComboBox
    Private ComboBox_Standalone_SeqNo_CH1() As ComboBox
    Private ComboBox_Standalone_Repeat_CH0() As ComboBox
    Private ComboBox_Standalone_Repeat_CH1() As ComboBox

    ''' <summary>
    ''' These arrays hold TextBox controls, so anything read from them arrives as text and needs
    ''' explicit conversion before it can be used as a number.
    ''' </summary>
    Private TextBox_Serial_Size() As TextBox
    Private TextBox_Serial_Date() As TextBox
    Private TextBox_Serial_SoundROM() As TextBox

    ''' <summary>
    ''' There are four groups here: the numbered groups 1, 2 and 3, and the Serial group. Each group
    ''' has one frequency, one time and one interval array, so adding a group means declaring three
    ''' more arrays.
    ''' </summary>
    Private ComboBoxFrequency1() As ComboBox
    Private ComboBoxFrequency2() As ComboBox
    Private ComboBoxFrequency3() As ComboBox
    Private ComboBoxTime1() As ComboBox
    Private ComboBoxTime2() As ComboBox
    Private ComboBoxTime3() As ComboBox
    Private ComboBoxInterval1() As ComboBox
    Private ComboBoxInterval2() As ComboBox
    Private ComboBoxInterval3() As ComboBox
    Private ComboBoxSerialFrequency() As ComboBox
    Private ComboBoxSerialTime() As ComboBox
    Private ComboBoxSerialInterval() As ComboBox
    ''' <summary>
    ''' Unlike its neighbours, this field is a String rather than an array of ComboBox. It therefore
    ''' stores a value, not a reference to a control, and it is Nothing until first assigned.
    ''' </summary>
    Private ComboBoxSerialRepeat As String
    Private ComboBox_Standalone_Volume_CH0() As ComboBox
    Private ComboBox_Standalone_Volume_CH1() As ComboBox

    Private ComboBox_Standalone_Speed() As ComboBox
    Private ComboBox_Standalone_Pitch() As ComboBox

    ''' <summary>
    ''' These two PictureBox arrays are independent. Assigning or resizing one leaves the other
    ''' unchanged.
    ''' </summary>
    Private PictureBox_step() As PictureBox
    Private PictureBox_preset_step() As PictureBox


    ''' <summary>
    ''' String fields default to Nothing, not to an empty string. The VB = comparison and &amp;
    ''' concatenation treat Nothing as empty. Calling a member such as Length or Trim on one of
    ''' these fields before it is assigned throws a NullReferenceException.
    ''' </summary>
    Private StartAddress As String

    Private Demo_Folder As String
    Private ROM_Path As String
    Private openfilename As String


    ''' <summary>
    ''' These Integer fields start at 0 until set. SoundROMSize is numeric, while the preset size
    ''' below is kept as a String, so moving a value between them needs explicit parsing or
    ''' formatting.
    ''' </summary>
    Private NumOfSentence As Integer
    Private NumOfPhrase As Integer
    Private FixedCode As Integer
    Private SoundROMSize As Integer
    Private TimeStamp As String

    Private preset_SoundROM_Size As String
    Private preset_SoundROM_Address As String
    Private preset_KEYCODE As String

    ''' <summary>
    ''' Short fields only hold values from -32768 to 32767. Narrowing a larger Integer into one of
    ''' them with a conversion such as CShort raises an OverflowException instead of wrapping
    ''' around.
    ''' </summary>
    Private num_of_Voice As Short
    Private num_of_Melody As Short

    Private set_init As String
    Private SPICLK As String


    Private playlist_number_ch0_org As String
    Private playlist_number_ch1_org As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method with a Handles clause on one of these fields receive that
    ''' control's events. Assigning a different control to the field moves those handlers to the new
    ''' control, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents ComboBox_Serial_SeqNo_CH0 As ComboBox
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents TextBox_SoundPlayControl As TextBox
    Friend WithEvents Timer17 As Timer
    Friend WithEvents Timer18 As Timer
    Friend WithEvents Timer19 As Timer
    Friend WithEvents Timer20 As Timer
    Friend WithEvents Timer21 As Timer
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox41 As PictureBox
    Friend WithEvents PictureBox42 As PictureBox
    Friend WithEvents PictureBox43 As PictureBox
    Friend WithEvents PictureBox44 As PictureBox
    Friend WithEvents PictureBox45 As PictureBox
    Friend WithEvents PictureBox46 As PictureBox
    Friend WithEvents PictureBox47 As PictureBox
    Friend WithEvents PictureBox48 As PictureBox
    Friend WithEvents PictureBox49 As PictureBox
    Friend WithEvents PictureBox50 As PictureBox
    Friend WithEvents PictureBox51 As PictureBox
    Friend WithEvents PictureBox52 As PictureBox
    Friend WithEvents PictureBox53 As PictureBox
    Friend WithEvents PictureBox54 As PictureBox
    Friend WithEvents PictureBox55 As PictureBox
    Friend WithEvents PictureBox56 As PictureBox
    Friend WithEvents PictureBox57 As PictureBox
    Friend WithEvents PictureBox58 As PictureBox
    Friend WithEvents PictureBox59 As PictureBox
    Friend WithEvents PictureBox61 As PictureBox
    Friend WithEvents PictureBox63 As PictureBox
    Friend WithEvents PictureBox118 As PictureBox
    Friend WithEvents PictureBox119 As PictureBox
    Friend WithEvents PictureBox120 As PictureBox
    Friend WithEvents PictureBox121 As PictureBox
    Friend WithEvents PictureBox122 As PictureBox
    Friend WithEvents PictureBox123 As PictureBox
    Friend WithEvents PictureBox125 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents PictureBox33 As PictureBox
    Friend WithEvents PictureBox34 As PictureBox
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents PictureBox36 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox37 As PictureBox
    Friend WithEvents PictureBox38 As PictureBox
    Friend WithEvents PictureBox39 As PictureBox
    Friend WithEvents PictureBox40 As PictureBox
    Friend WithEvents PictureBox60 As PictureBox
    Friend WithEvents PictureBox62 As PictureBox
    Friend WithEvents PictureBox64 As PictureBox
    Friend WithEvents PictureBox65 As PictureBox
    Friend WithEvents PictureBox66 As PictureBox
    Friend WithEvents PictureBox67 As PictureBox
    Friend WithEvents PictureBox68 As PictureBox
    Friend WithEvents PictureBox69 As PictureBox
    Friend WithEvents PictureBox70 As PictureBox
    Friend WithEvents PictureBox71 As PictureBox
    Friend WithEvents PictureBox72 As PictureBox
    Friend WithEvents PictureBox73 As PictureBox
    Friend WithEvents PictureBox74 As PictureBox
    Friend WithEvents PictureBox75 As PictureBox
    Friend WithEvents PictureBox76 As PictureBox
    Friend WithEvents PictureBox77 As PictureBox
    Friend WithEvents PictureBox78 As PictureBox
    Friend WithEvents PictureBox79 As PictureBox
    Friend WithEvents PictureBox80 As PictureBox
    Friend WithEvents PictureBox81 As PictureBox
    Friend WithEvents PictureBox82 As PictureBox
    Friend WithEvents PictureBox83 As PictureBox
    Friend WithEvents PictureBox84 As PictureBox
    Friend WithEvents PictureBox85 As PictureBox
    Friend WithEvents PictureBox86 As PictureBox
    Friend WithEvents PictureBox87 As PictureBox
    Friend WithEvents PictureBox88 As PictureBox
    Friend WithEvents PictureBox89 As PictureBox
    Friend WithEvents PictureBox90 As PictureBox
    Friend WithEvents PictureBox91 As PictureBox
    Friend WithEvents PictureBox92 As PictureBox
    Friend WithEvents PictureBox93 As PictureBox
    Friend WithEvents PictureBox94 As PictureBox
    Friend WithEvents PictureBox95 As PictureBox
    Friend WithEvents PictureBox96 As PictureBox
    Friend WithEvents PictureBox97 As PictureBox
    Friend WithEvents PictureBox98 As PictureBox
    Friend WithEvents PictureBox99 As PictureBox
    Friend WithEvents PictureBox100 As PictureBox
    Friend WithEvents PictureBox101 As PictureBox
    Friend WithEvents PictureBox102 As PictureBox
    Friend WithEvents PictureBox103 As PictureBox
    Friend WithEvents PictureBox104 As PictureBox
    Friend WithEvents PictureBox105 As PictureBox
    Friend WithEvents PictureBox106 As PictureBox
    Friend WithEvents PictureBox107 As PictureBox
    Friend WithEvents PictureBox108 As PictureBox
    Friend WithEvents PictureBox109 As PictureBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents PictureBox110 As PictureBox
    Friend WithEvents PictureBox111 As PictureBox
    Friend WithEvents PictureBox112 As PictureBox
    Friend WithEvents PictureBox113 As PictureBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents ComboBox_BuzzerOutput As ComboBox
    Friend WithEvents TextBox_BuzzerOutput As TextBox
    Friend WithEvents ComboBox_PiezoPowerSupply As ComboBox
    Friend WithEvents TextBox_PiezoPowerSupply As TextBox
    ''' <summary>
    ''' A Panel acts as a container. Controls placed inside it are moved, hidden or disabled
    ''' together with the panel, so changing the panel's Visible or Enabled state affects every
    ''' control it holds.
    ''' </summary>
    Friend WithEvents Panel20 As Panel
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents Panel17 As Panel
    ''' <summary>
    ''' These per-channel controls are declared WithEvents like the rest of this block. Handlers for
    ''' the CH1 buttons and combo boxes therefore bind only through these fields, and renaming a
    ''' field breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents ComboBox_Preset_Serial_Repeat_CH1 As ComboBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents Button_Preset_Down3db_CH1 As Button
    Friend WithEvents Button_Preset_Up3db_CH1 As Button
    Friend WithEvents ComboBox_Preset_Serial_Volume_CH1 As ComboBox
    Friend WithEvents TextBox33 As TextBox

End Class

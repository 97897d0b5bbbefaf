Partial Class PC_Host
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox_Serial0_Time1 As ComboBox
    Friend WithEvents ComboBox_Serial0_Tone1 As ComboBox
    Friend WithEvents TextBox147 As TextBox
    Friend WithEvents ComboBox_Serial0_Interval0 As ComboBox
    Friend WithEvents TextBox149 As TextBox
    Friend WithEvents ComboBox_Serial0_Time0 As ComboBox
    Friend WithEvents TextBox150 As TextBox
    Friend WithEvents ComboBox_Serial0_Tone0 As ComboBox
    Friend WithEvents TextBox155 As TextBox
    Friend WithEvents ComboBox_Serial0_rep As ComboBox
    Friend WithEvents TextBox120 As TextBox
    Friend WithEvents TextBox_Standalone_WriteAddress As TextBox
    Friend WithEvents Button_Clear3 As Button
    Friend WithEvents Button_Clear2 As Button
    Friend WithEvents Button_Clear1 As Button
    Friend WithEvents Button_Clear0 As Button
    Friend WithEvents Standalone_clear As Button
End Class

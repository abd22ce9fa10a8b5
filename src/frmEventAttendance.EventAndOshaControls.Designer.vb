Partial Class frmEventAttendance
    Inherits System.Windows.Forms.Form

    Friend WithEvents TblAttendanceDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PicAdd As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DescriptionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents InstructorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Event_TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Display_on_CalendarCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ISO_CreditCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Fundraiser_CreditCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LocalTrainingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LOSAP_PointsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents EventsTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Attendance As System.Windows.Forms.TabPage
    Friend WithEvents OSHA As System.Windows.Forms.TabPage
    Friend WithEvents EventStartTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PicEditDescriptionList As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditInstructorList As System.Windows.Forms.PictureBox
    Friend WithEvents TblAttendanceLinkDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PicAddAttendance As System.Windows.Forms.PictureBox
    Friend WithEvents PicDeleteAttendance As System.Windows.Forms.PictureBox
    Friend WithEvents TotalAttendanceValueLabel As System.Windows.Forms.Label
    Friend WithEvents TotalAttendanceLabel As System.Windows.Forms.Label
    Friend WithEvents OSHA_Responce_SafetyNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OHSA_Hazzard_RecognitionNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OSHA_Personal_Protective_EquipmentNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OSHA_Equipment_SafetyNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OSHA_Fire_Station_SafetyNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OSHA_Fire_Scene_SafetyNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OSHA_Recent_Developments_in_SafetyNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OSHA_AccountabilityNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OSHA_Self_Containd_Breathing_ApparatusNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OSHA_BloodBorn_PathogenNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OSHA_HAZMAT_ResponseNumericUpDown As System.Windows.Forms.NumericUpDown
End Class

Partial Class frmIncidents
    Inherits System.Windows.Forms.Form

    Friend WithEvents DispatchDate As Windows.Forms.DateTimePicker
    Friend WithEvents CopyDatesButton As System.Windows.Forms.Button
    Friend WithEvents CloseDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents EnrouteDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents OnSceneDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabAttendance As System.Windows.Forms.TabPage
    Friend WithEvents TabIncidentList As System.Windows.Forms.TabPage
    Friend WithEvents IncidentListDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IncidentsTabControl As System.Windows.Forms.TabControl
    Friend WithEvents MutualAidGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonReceived As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonGiven As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNone As System.Windows.Forms.RadioButton
    Friend WithEvents Thier_FDID_NumberLabel As Windows.Forms.Label
    Friend WithEvents Mutual_Aid_Thier_StateLabel As Windows.Forms.Label
    Friend WithEvents TransactionLabel As Windows.Forms.Label
    Friend WithEvents AuthorizationLabel As Windows.Forms.Label
    Friend WithEvents ResourcesLable As Windows.Forms.Label
    Friend WithEvents IncidentLabel As System.Windows.Forms.Label
    Friend WithEvents PanelIncident As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NoCallsThisMonthRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DeleteIncidentRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ChangeIncidentRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NewIncidentRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Personel_SupressionNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Apparatus_SupressionNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Apparatus_EMSNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Apparatus_OtherNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Personel_EMSNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Personel_OtherNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Primary_Action_TakenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Additional_Action_Taken1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SecondaryActionTakenTreeViewButton As System.Windows.Forms.Button
    Friend WithEvents PrimaryActionTakenTreeViewButton As System.Windows.Forms.Button
    Friend WithEvents tblAlarmLinkDataGridView As Windows.Forms.DataGridView
    Friend WithEvents PicAddAttendance As Windows.Forms.PictureBox
    Friend WithEvents PicDeleteAttendance As Windows.Forms.PictureBox
End Class

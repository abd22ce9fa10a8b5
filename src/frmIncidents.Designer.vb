Partial Class frmIncidents
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents PicPrint As PictureBox
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents DirecctionsGroupBox As GroupBox
    Friend WithEvents RadioButtonAddress As RadioButton
    Friend WithEvents RadioButtonInFrontOf As RadioButton
    Friend WithEvents RadioButtonIntersection As RadioButton
    Friend WithEvents RadioButtonAdjacentTo As RadioButton
    Friend WithEvents RadioButtonRearOf As RadioButton
    Friend WithEvents RadioButtonDirections As RadioButton
    Friend WithEvents RadioButtonGrid As RadioButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PicCheckErrors As PictureBox
    Friend WithEvents PicMapView As PictureBox
    Friend WithEvents TabNarritive As TabPage
    Friend WithEvents SupplementalEntryTextBox As TextBox
    Friend WithEvents TabCasualties As TabPage
    Friend WithEvents TabVehicelFires As TabPage
    Friend WithEvents TabHazMat As TabPage
    Friend WithEvents TabEquipmentInvolved As TabPage
    Friend WithEvents TabSprinklers As TabPage
    Friend WithEvents TabSmokeDetectors As TabPage
    Friend WithEvents TabPropertyLoss As TabPage
    Friend WithEvents TabStructureFires As TabPage
    Friend WithEvents TabAllFires As TabPage
    Friend WithEvents TabAllCalls As TabPage
    Friend WithEvents PicMutualAidList As PictureBox
    Friend WithEvents Mutual_Aid_StateComboBox As ComboBox
    Friend WithEvents MemberMakingReportComboBox As ComboBox
    Friend WithEvents OfficeInChargeComboBox As ComboBox
    Friend WithEvents Thier_FDID_NumberComboBox As ComboBox
    Friend WithEvents MutualAidLabel As Label
    Friend WithEvents PanelMutualAid As Panel
    Friend WithEvents IncidentTypeTreeViewButton As Button
    Friend WithEvents IncidentTypeComboBox As ComboBox
    Friend WithEvents Authorization_Date As DateTimePicker
    Friend WithEvents TimesLabel As Label
    Friend WithEvents PanelTimes As Panel
    Friend WithEvents CloseTime As MaskedTextBox
    Friend WithEvents OnSceneTime As MaskedTextBox
    Friend WithEvents EnrouteTime As MaskedTextBox
    Friend WithEvents DispatchTime As MaskedTextBox
End Class

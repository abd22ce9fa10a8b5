Partial Class frmMembers
    Inherits System.Windows.Forms.Form

    Friend WithEvents TblTrainingDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblInventoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblMemberEventsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblMemberQualificationsDataGridView As System.Windows.Forms.DataGridView

    Friend WithEvents TabDrivingHours As TabPage
    Friend WithEvents TblDrivingHoursDataGridView As DataGridView
    Friend WithEvents Safety_OfficerCheckBox As CheckBox
    Friend WithEvents Training_OfficerCheckBox As CheckBox
    Friend WithEvents Student_Bunk_inCheckBox As CheckBox
    Friend WithEvents Junior_ExplorerCheckBox As CheckBox
    Friend WithEvents Support_StaffCheckBox As CheckBox
    Friend WithEvents Life_MemberCheckBox As CheckBox
    Friend WithEvents Fire_PoliceCheckBox As CheckBox
    Friend WithEvents DriverCheckBox As CheckBox
    Friend WithEvents ParamedicCheckBox As CheckBox
    Friend WithEvents EMTCheckBox As CheckBox
    Friend WithEvents CFRCheckBox As CheckBox
    Friend WithEvents Interior_FirefighterCheckBox As CheckBox
    Friend WithEvents FirefighterCheckBox As CheckBox
    Friend WithEvents PicMoveInventory As PictureBox
    Friend WithEvents PicAddInventory As PictureBox
    Friend WithEvents PicDeleteInventory As PictureBox
    Friend WithEvents txtEquipmentID As TextBox
    Friend WithEvents PicViewStockRoom As PictureBox
    Friend WithEvents PicAddTraining As PictureBox
    Friend WithEvents PicDeleteTraining As PictureBox
    Friend WithEvents PicAddJournal As PictureBox
    Friend WithEvents PicDeleteJournal As PictureBox
    Friend WithEvents PicAddQualified As PictureBox
    Friend WithEvents PicDeleteQualified As PictureBox
    Friend WithEvents PicAddCme As PictureBox
    Friend WithEvents PicDeleteCme As PictureBox
    Friend WithEvents InventoryID_Number As TextBox
    Friend WithEvents InventoryEquipment_Location As TextBox
    Friend WithEvents JournalLogNumber As TextBox
    Friend WithEvents txtQualifiedLogNumber As TextBox
    Friend WithEvents CMELogNumber As TextBox
    Friend WithEvents PersonalInventoryCheckBox As CheckBox
    Friend WithEvents TabBadges As TabPage
    Friend WithEvents Organ_DonorCheckBox As CheckBox
    Friend WithEvents Blood_TypeTextBox As TextBox
    Friend WithEvents Medical_HistoryTextBox As TextBox
    Friend WithEvents AllergiesTextBox As TextBox
    Friend WithEvents MedicationsTextBox As TextBox
    Friend WithEvents PhysicianTextBox As TextBox
End Class

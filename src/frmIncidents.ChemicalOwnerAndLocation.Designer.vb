Partial Class frmIncidents
    Inherits System.Windows.Forms.Form

    Friend WithEvents Dot_Hazard_ClassComboBox As ComboBox
    Friend WithEvents CAS_RegistrantionTextBox As TextBox
    Friend WithEvents Chemical_NameTextBox As TextBox
    Friend WithEvents Container_TypeComboBox As ComboBox
    Friend WithEvents Container_CapacityNumericUpDown As NumericUpDown
    Friend WithEvents Capacity_UnitsComboBox As ComboBox
    Friend WithEvents Amount_ReleasedNumericUpDown As NumericUpDown
    Friend WithEvents Released_UnitsComboBox As ComboBox
    Friend WithEvents Physical_StateComboBox As ComboBox
    Friend WithEvents Released_InfoComboBox As ComboBox
    Friend WithEvents UN_NumberTextBox As NumericUpDown
    Friend WithEvents OwnerFirstNameTextBox As TextBox
    Friend WithEvents OwnerLastNameTextBox As TextBox
    Friend WithEvents BuisinessNameTextBox As TextBox
    Friend WithEvents CrossStreetLabel As Label
    Friend WithEvents AddressLabel As Label
    Friend WithEvents StateComboBox As ComboBox
    Friend WithEvents CityComboBox As ComboBox
    Friend WithEvents LOSAP_Call_TypeComboBox As ComboBox
    Friend WithEvents CallersNameTextBox As TextBox
    Friend WithEvents Local_Incident_NumberTextBox As TextBox
    Friend WithEvents PicEditZipCodeList As PictureBox
    Friend WithEvents PicEditTownList As PictureBox
    Friend WithEvents AppartmentTextBox As TextBox
    Friend WithEvents ZipCodeComboBox As ComboBox
    Friend WithEvents PicEditCrossStreetList As PictureBox
    Friend WithEvents LocSuffixComboBox As ComboBox
    Friend WithEvents LocPrefixComboBox As ComboBox
    Friend WithEvents Cross_StreetComboBox As ComboBox
    Friend WithEvents LocStreetTypeComboBox As ComboBox
    Friend WithEvents LocNumberPostTextBox As TextBox
    Friend WithEvents PicEditIncidentNumber As PictureBox
    Friend WithEvents PicEditDispatchInformationList As PictureBox
    Friend WithEvents PicEditStreetList As PictureBox
    Friend WithEvents Street_NameComboBox As ComboBox
    Friend WithEvents DispatchInformationComboBox As ComboBox
    Public WithEvents IncidentNFIRSTextBox As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel20 As Panel

End Class

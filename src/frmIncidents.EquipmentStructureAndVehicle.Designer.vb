Partial Class frmIncidents
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Equipment_YearNumericUpDown As NumericUpDown
    Friend WithEvents Equipment_Serial_NumberTextBox As TextBox
    Friend WithEvents Equipment_ModelTextBox As TextBox
    Friend WithEvents Equipment_BrandTextBox As TextBox
    Friend WithEvents Equipment_Power_SourceComboBox As ComboBox
    Friend WithEvents Equipment_InvolvedComboBox As ComboBox
    Friend WithEvents Equipment_PortabilityComboBox As ComboBox
    Friend WithEvents BuildingDamageLabel As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents BuildingSizeLabel As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents StructureLabel As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Fire_SpreadComboBox As ComboBox
    Friend WithEvents Building_StatusComboBox As ComboBox
    Friend WithEvents Structure_TypeComboBox As ComboBox
    Friend WithEvents Building_Width_FeetNumericUpDown As NumericUpDown
    Friend WithEvents Building_Lenght_FeetNumericUpDown As NumericUpDown
    Friend WithEvents Story_of_Fire_OriginNumericUpDown As NumericUpDown
    Friend WithEvents Stories_Below_GradeNumericUpDown As NumericUpDown
    Friend WithEvents Stories_Above_GradeNumericUpDown As NumericUpDown
    Friend WithEvents lblNumberOfFloorsWithDamage As Label
    Friend WithEvents Number_of_Floors_with_Minor_DamageNumericUpDown As NumericUpDown
    Friend WithEvents Number_of_Floors_with_Significant_DamageNumericUpDown As NumericUpDown
    Friend WithEvents Number_of_Floors_with_Heavy_DamageNumericUpDown As NumericUpDown
    Friend WithEvents Number_of_Floors_with_Extreme_DamageNumericUpDown As NumericUpDown
    Friend WithEvents Pre_Incident_Content_ValueNumericUpDown As NumericUpDown
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Moble_Property_Vin_NumberTextBox As TextBox
    Friend WithEvents Moble_Property_YearNumericUpDown As NumericUpDown
    Friend WithEvents Moble_Property_Licence_PlateTextBox As TextBox
    Friend WithEvents Moble_Property_StateComboBox As ComboBox
    Friend WithEvents Moble_Property_ModelTextBox As TextBox
    Friend WithEvents Mobile_Property_MakeComboBox As ComboBox
End Class

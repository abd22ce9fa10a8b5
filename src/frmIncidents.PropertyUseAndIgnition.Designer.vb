Partial Class frmIncidents
    Inherits System.Windows.Forms.Form

    Friend WithEvents TotalAttendanceLabel As Label
    Friend WithEvents TotalAttendanceValueLabel As Label
    Friend WithEvents TotalPersonnelValueLabel As Label
    Friend WithEvents CopyOtherAttendanceCountButton As Button
    Friend WithEvents CopyEmsAttendanceCountButton As Button
    Friend WithEvents CopyFireAttendanceCountButton As Button
    Friend WithEvents PropertyUseLabel As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents DollarLossLabel As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Content_LossNumericUpDown As NumericUpDown
    Friend WithEvents Property_LossNumericUpDown As NumericUpDown
    Friend WithEvents Pre_Incident_Property_ValueNumericUpDown As NumericUpDown
    Friend WithEvents Number_of_Residential_Units_in_BuildingNumericUpDown As NumericUpDown
    Friend WithEvents Mixed_Property_UseComboBox As ComboBox
    Friend WithEvents Property_UseComboBox As ComboBox
    Friend WithEvents Number_of_Buildings_InvolvedNumericUpDown As NumericUpDown
    Friend WithEvents PropertyUseTreeButton As Button
    Friend WithEvents IgnitionLabel As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents FactorsLabel As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Area_of_Fire_OriginComboBox As ComboBox
    Friend WithEvents Heat_SourceComboBox As ComboBox
    Friend WithEvents Item_First_IgnitedComboBox As ComboBox
    Friend WithEvents Type_of_Material_First_IgnitedComboBox As ComboBox
    Friend WithEvents Contributing_FactorsComboBox As ComboBox
    Friend WithEvents Fire_Suppression_FactorsComboBox As ComboBox
    Friend WithEvents CauseLabel As Label
    Friend WithEvents WildlandFireLabel As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Wildland_Acres_BurnedNumericUpDown As NumericUpDown
    Friend WithEvents Panel9 As Panel
    Friend WithEvents AgeNumericUpDown As NumericUpDown
    Friend WithEvents Juvenile_ArsonCheckBox As CheckBox
    Friend WithEvents GenderComboBox As ComboBox
    Friend WithEvents Human_FactorsComboBox As ComboBox
    Friend WithEvents Cause_of_IgnitionComboBox As ComboBox
End Class

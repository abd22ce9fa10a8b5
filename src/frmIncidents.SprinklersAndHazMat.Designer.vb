Partial Class frmIncidents
    Inherits System.Windows.Forms.Form

    Friend WithEvents FoamRadioButton As RadioButton
    Friend WithEvents DryChemRadioButton As RadioButton
    Friend WithEvents OtherSprinklerRadioButton As RadioButton
    Friend WithEvents DryPipeRadioButton As RadioButton
    Friend WithEvents WetPipeRadioButton As RadioButton
    Friend WithEvents LabelSprinklerOperation As Label
    Friend WithEvents PanelSprinklerOperation As Panel
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents OperationUnderminedRadioButton As RadioButton
    Friend WithEvents SprinklerOtherRadioButton As RadioButton
    Friend WithEvents SprinklerFailedToOperateRadioButton As RadioButton
    Friend WithEvents SprinklerFireTooSmallRadioButton As RadioButton
    Friend WithEvents SystemNotEffectiveRadioButton As RadioButton
    Friend WithEvents EffectiveRadioButton As RadioButton
    Friend WithEvents Number_of_Heads_ActivatedNumericUpDown As NumericUpDown
    Friend WithEvents LabelSystemFailure As Label
    Friend WithEvents PanelSystemFailure As Panel
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents UndetermindSprinklerFailureRadioButton As RadioButton
    Friend WithEvents OtherSprinklerFailureRadioButton As RadioButton
    Friend WithEvents ManualInterventionRadioButton As RadioButton
    Friend WithEvents LackOfMaintenanceRadioButton As RadioButton
    Friend WithEvents FireNotInAreaRadioButton As RadioButton
    Friend WithEvents InapproporiateRadioButton As RadioButton
    Friend WithEvents DidNotReachFireRadioButton As RadioButton
    Friend WithEvents NotEnoughAgentRadioButton As RadioButton
    Friend WithEvents SystemOffRadioButton As RadioButton
    Friend WithEvents SystemDamagedRadioButton As RadioButton
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel19 As Panel
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents HazMatDieselRadioButton As RadioButton
    Friend WithEvents HazMatLargeSpillRadioButton As RadioButton
    Friend WithEvents HazMatPaintRadioButton As RadioButton
    Friend WithEvents HazMatMotorOilRadioButton As RadioButton
    Friend WithEvents HazMatChemRadioButton As RadioButton
    Friend WithEvents hazMatKeroRadioButton As RadioButton
    Friend WithEvents HazMatGasolineRadioButton As RadioButton
    Friend WithEvents HazmatLpGasRadioButton As RadioButton
    Friend WithEvents HazmatNatGasRadioButton As RadioButton
    Friend WithEvents HazmatNoneRadioButton As RadioButton
    Friend WithEvents LabelChemTransaction As Label
    Friend WithEvents PanelChemTransaction As Panel
End Class

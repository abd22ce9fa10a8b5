' Declares, for a Windows Form, the fields for its designer-built controls. These cover
' radio-button options for detector effectiveness, detector failure cause, sprinkler presence and
' system type, plus buttons that name tree views, two error providers, an attachments context
' menu, and two automatic aid radio buttons. The form's other partial parts create and lay out
' these controls. Four thread fields live here as well, so any code in the class can share those
' thread references.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIncidents
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so handlers with a Handles clause on these controls detach and reattach
    ''' whenever a field is assigned a new instance.
    ''' </summary>
    Friend WithEvents PanelDetEffectiveness As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons in the same container with AutoCheck on clear each other, so only one option
    ''' in a group can be checked at a time.
    ''' </summary>
    Friend WithEvents UndeterminedEffectivnessRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FailedToAlertRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NoOccupantsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FailedToResponedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AlertedOccupantsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LabelDetFailure As System.Windows.Forms.Label
    Friend WithEvents PanelDetFailure As System.Windows.Forms.Panel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents UndeterminedFailureRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OtherFailureRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents BattDeadRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents BattMissingRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LackMaintenanceRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DefectiveRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents InstallationRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PowerFailureRadioButton As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' ErrorProvider1 and WarningProvider1 are separate instances, so a control can show an error
    ''' icon and a warning icon with different messages at the same time.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents FireSuppressionFactorsTreeViewButton As System.Windows.Forms.Button
    Friend WithEvents ContubutingFactorsTreeViewButton As System.Windows.Forms.Button
    Friend WithEvents TypeOfMatFirstIgnitedTreeViewButton As System.Windows.Forms.Button
    Friend WithEvents ItemFirstIgnitedTreeViewButton As System.Windows.Forms.Button
    Friend WithEvents HeatSourceTreeViewButton As System.Windows.Forms.Button
    Friend WithEvents FireOriginTreeViewButton As System.Windows.Forms.Button
    Friend WithEvents WarningProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents LabelResorceApperatus As System.Windows.Forms.Label
    Friend WithEvents LabelResourcePersonnel As System.Windows.Forms.Label
    Friend WithEvents EquipmentInvolvedTreeButton As System.Windows.Forms.Button
    Friend WithEvents MobilePropertyTypeTreeButton As System.Windows.Forms.Button
    Friend WithEvents PicIncidentImporter1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSprinklerPresent As System.Windows.Forms.Label
    Friend WithEvents PanelSprinklerPresent As System.Windows.Forms.Panel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents UndetermindSpriklerPresentRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PartialSystemPresentRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SprinklerPresentRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NoSprinklersPresentRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LabelTypeOfSystem As System.Windows.Forms.Label
    Friend WithEvents PanelSprinklerType As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents SprinklerTypeUndeterminedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SpecialHazardRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents CarbonDioxideRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents HallogenRadioButton As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The type name is unqualified, so it resolves through a project-level import of
    ''' System.Windows.Forms.
    ''' </summary>
    Friend WithEvents IncidentAttendanceID As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The menu's items are declared as separate WithEvents fields, so each item's Click can be
    ''' handled on its own.
    ''' </summary>
    Friend WithEvents AttachmentsContextMenuStrip As ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Paste_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Open_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Both automatic aid options are plain RadioButtons, and they clear each other only if they
    ''' share a parent container.
    ''' </summary>
    Friend WithEvents RadioButtonAutomaticReceived As RadioButton
    Friend WithEvents RadioButtonAutomaticGiven As RadioButton

    ''' <summary>
    ''' Declared without WithEvents because Thread raises no events, and each field stays Nothing
    ''' until other code in the class assigns it.
    ''' </summary>
    Friend Thread1 As Threading.Thread
    Friend Thread2 As Threading.Thread
    Friend Thread3 As Threading.Thread
    Friend Thread4 As Threading.Thread
End Class

' Declares one group box and a set of check box fields, named for special abilities, on a Windows
' Forms form; WithEvents lets methods with Handles clauses receive their events.
Partial Public Class BaL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is Nothing until assigned; because it is WithEvents, assigning another control
    ''' moves Handles-bound handlers to it and detaches them from the previous one.
    ''' </summary>
    Private WithEvents checkBoxPlaymaking As CheckBox
    Private WithEvents checkBoxTacticDribling As CheckBox
    Private WithEvents checkBoxPositioning As CheckBox
    Private WithEvents checkBoxSide As CheckBox
    Private WithEvents checkBoxScoring As CheckBox
    Private WithEvents checkBoxPostPlayer As CheckBox
    Private WithEvents checkBoxMidleShooting As CheckBox
    Private WithEvents checkBoxCentre As CheckBox
    Private WithEvents checkBoxLines As CheckBox
    ''' <summary>
    ''' The group box is declared between the check boxes, but field order has no effect on
    ''' parenting or layout.
    ''' </summary>
    Private WithEvents groupBoxSpecial As GroupBox
    Private WithEvents checkBox1on1Stopper As CheckBox
    Private WithEvents checkBoxPenaltyStopper As CheckBox
    Private WithEvents checkBoxDLineControl As CheckBox
    Private WithEvents checkBoxCovering As CheckBox
    Private WithEvents checkBoxSliding As CheckBox
    Private WithEvents checkBoxMarking As CheckBox
    Private WithEvents checkBoxOutside As CheckBox
    Private WithEvents checkBox1TouchPass As CheckBox
    Private WithEvents checkBoxPenalties As CheckBox
    Private WithEvents checkBoxLongThrow As CheckBox
    Private WithEvents checkBox1on1Scoring As CheckBox
    Private WithEvents checkBoxPassing As CheckBox
    Private WithEvents checkBoxReaction As CheckBox
End Class

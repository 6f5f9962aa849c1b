' Declares a Windows Forms window, marked with the attribute Visual Basic puts on
' designer-maintained form code, whose fields hold a component container, one group box, 29 check
' boxes, six text boxes and a list of ListOfPlayers values.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class BaL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields start as Nothing, so this container exists only once something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses on this class attach to the control's events, and assigning
    ''' a new control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents GroupBoxPCards As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each check box field down to checkBoxQuickTurn follows the same pattern and is Nothing until
    ''' a control is assigned, so reading Checked before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents checkBoxfoxintheBox As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxtalisman As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxchasingBack As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxextraAttacker As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxfreeRoaming As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxdummyRun As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxcoalPoacer As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxenforcer As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxlongRanger As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxincisiveRun As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxcutBackPass As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxBoxtoBox As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxearlyCross As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxpinpointPass As System.Windows.Forms.CheckBox
    Friend WithEvents checkboxmazingRun As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxspeedMerchant As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxtrickster As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxanchorMan As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxclassic As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxdeepCover As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxoverlapping As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxSuperSub As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxScooping As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxScissorsDribble As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxCrossOverTurn As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxElastico As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxFootRoulette As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxMRoulette As System.Windows.Forms.CheckBox
    Friend WithEvents checkBoxQuickTurn As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Text on these six boxes is a String, so numeric use of it needs parsing that copes with text
    ''' that doesn't parse.
    ''' </summary>
    Friend WithEvents TextBoxCondition As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFootAcc As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxConditionAbgabe As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFootFreq As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInjuryAbgabe As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInjuryAbgabe1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Private and not WithEvents, so only this class can use it; adding to it before a list is
    ''' assigned throws NullReferenceException.
    ''' </summary>
    Private _ListOfPlayers As List(Of ListOfPlayers)
End Class

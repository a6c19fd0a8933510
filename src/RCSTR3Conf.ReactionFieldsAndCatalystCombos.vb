' Part of the RCSTR3Conf user control: it declares the form's controls, picks a help topic from
' the selected tab and handles several combo boxes. Each handler writes the combo's text into a
' matching ControlContext property. Some handlers then refresh dependent controls: unit changes
' re-read the stored value and format it with numform, and the catalyst and component handlers
' update enablement, the inert list and the initial basis.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Imports DynamicsShared.Utils
Imports Infragistics.Win.UltraWinGrid
Imports DynamicsShared

Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase
    Public WithEvents frmInitialComposition As System.Windows.Forms.GroupBox
    Public WithEvents cmdNormalize As System.Windows.Forms.Button
    ''' <summary>
    ''' The _cboinitbasis_N combos form an index set from 0 to 2; cboComponent_Click reruns the
    ''' basis handler for index 1 only.
    ''' </summary>
    Public WithEvents _cboinitbasis_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cboinitbasis_0 As System.Windows.Forms.ComboBox
    Public WithEvents cbocompuom As System.Windows.Forms.ComboBox
    Public WithEvents _cboinitbasis_1 As System.Windows.Forms.ComboBox
    Public WithEvents lblpress As System.Windows.Forms.Label
    Public WithEvents lbltemp As System.Windows.Forms.Label
    Public WithEvents lbltmass As System.Windows.Forms.Label
    Public WithEvents lblvoll As System.Windows.Forms.Label
    Public WithEvents lblad As System.Windows.Forms.Label
    Public WithEvents lbltmoles As System.Windows.Forms.Label
    Public WithEvents frmSpecStat As System.Windows.Forms.GroupBox
    Public WithEvents lblDOF As System.Windows.Forms.Label
    Public WithEvents _SSTabrcstrconfig_TabPage5 As System.Windows.Forms.TabPage
    Public WithEvents frmreacobj As System.Windows.Forms.GroupBox
    Public WithEvents txtusrids As System.Windows.Forms.TextBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents List2 As System.Windows.Forms.ListBox
    Public WithEvents cmdUnsel As System.Windows.Forms.Button
    Public WithEvents cmdSelAll As System.Windows.Forms.Button
    Public WithEvents cmdUnselAll As System.Windows.Forms.Button
    Public WithEvents cmdSel As System.Windows.Forms.Button
    Public WithEvents cmdEditUReactions As System.Windows.Forms.Button
    Public WithEvents lblusrids As System.Windows.Forms.Label
    Public WithEvents chkRcstrswt As System.Windows.Forms.CheckBox
    Public WithEvents frmAct As System.Windows.Forms.GroupBox
    Public WithEvents CboRxn As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmdNewRxn As System.Windows.Forms.Button
    Public WithEvents cmdEditRxn As System.Windows.Forms.Button
    Public WithEvents _SSTabrcstrconfig_TabPage6 As System.Windows.Forms.TabPage
    Public WithEvents lblrunstat As System.Windows.Forms.Label
    Private WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Private WithEvents UltraGrid_Reaction As Infragistics.Win.UltraWinGrid.UltraGrid
    Public WithEvents txtawall As System.Windows.Forms.TextBox
    Public WithEvents cboawalluom As System.Windows.Forms.ComboBox
    Public WithEvents lblawall As System.Windows.Forms.Label

    ''' <summary>
    ''' The help topic is chosen by comparing the selected tab's caption text exactly. Any caption
    ''' not listed, such as a renamed tab, falls back to 2051, the same topic as "Vessel"; for
    ''' example, a tab captioned "Fire" yields 65.
    ''' </summary>
    Protected Overrides ReadOnly Property HelpID() As Integer
        Get
            Select Case SSTabrcstrconfig.SelectedTab.Text
                Case "Vessel"
                    HelpID = 2051
                Case "Catalyst"
                    HelpID = 2066
                Case "Disengagement"
                    HelpID = 2065
                Case "Heat Transfer"
                    HelpID = 2057
                Case "Holdups"
                    HelpID = 2063
                Case "Reactions"
                    HelpID = 2061
                Case "Fire"
                    HelpID = 65
                Case Else
                    HelpID = 2051
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Always returns Nothing; with no declared type and Option Strict Off, the property is typed
    ''' Object.
    ''' </summary>
    Public ReadOnly Property ATVBPrintStyle
        Get
            Return Nothing
        End Get
    End Property

    Private Sub SaveActName()
    End Sub

    ''' <summary>
    ''' This is not an event handler; cboCatalyst_Click calls it after storing the value. The five
    ''' constant text boxes are enabled only when the text equals the literal "Time-dependant", so
    ''' any other spelling disables them.
    ''' </summary>
    Private Sub cboCatalyst_Change()

        If cboCatalyst.Text = "Time-dependant" Then
            txtconstk1.Enabled = True
            txtconstk2.Enabled = True
            txtconstk3.Enabled = True
            txtconstk4.Enabled = True
            txtconstn.Enabled = True
        Else
            txtconstk1.Enabled = False
            txtconstk2.Enabled = False
            txtconstk3.Enabled = False
            txtconstk4.Enabled = False
            txtconstn.Enabled = False
        End If

    End Sub

    Private Sub cboCatalyst_Click() Handles cboCatalyst.SelectedIndexChanged

        ' The model is updated before the enablement refresh, so both stay in step with the combo
        ' text.
        ControlContext.Cat_calc.value = cboCatalyst.Text
        cboCatalyst_Change()

    End Sub

    Private Sub cboComponent_Click() Handles cboComponent.SelectedIndexChanged


        ' Skipped while boolInitForm is set, so filling the combo during form setup does not
        ' overwrite the model or rebuild dependent lists.
        If boolInitForm Then Exit Sub

        ControlContext.componentlist.value = cboComponent.Text
        ' compset must be refreshed before InitInertList so the inert list is built from the newly
        ' selected component set.
        compset = ControlContext.componentlist.components
        InitInertList()


        ' Reapplies the basis for index 1 so its display follows the new component set.
        cboinitbasis_Click(1)
    End Sub

    Private Sub cbocpcooluom_Click() Handles CpCoolUomComboBox.SelectedIndexChanged

        ' Units is set before Value("CurrentUnits") is read, so the text box shows the stored
        ' quantity in the newly chosen unit rather than the previous one.
        ControlContext.cpcool.Units = CpCoolUomComboBox.Text
        CpCoolTextBox.Text = FormatAsString(ControlContext.cpcool.Value("CurrentUnits"), numform)

    End Sub

    Private Sub cboDensUOM_Click() Handles cboDensUOM.SelectedIndexChanged


        ControlContext.CatDensity.Units = cboDensUOM.Text
        ' Uses the same order as the heat-capacity handler: units first, then the value is read
        ' back and formatted with numform.
        txtCatDens.Text = FormatAsString(ControlContext.CatDensity.Value("CurrentUnits"), numform)

    End Sub

    Private Sub cbodiseng_Click() Handles cbodiseng.SelectedIndexChanged


        ' Only stores the selection; no other control is refreshed here.
        ControlContext.disengagement.value = cbodiseng.Text

    End Sub


End Class

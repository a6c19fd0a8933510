' Holds the controls of a configuration panel and the handlers that copy combo box choices into
' the late-bound ControlContext object and then refresh the dependent text boxes. Each unit combo
' handler follows the same two steps: it sets the Units of a context quantity, then reads that
' quantity back through value("CurrentUnits") and formats it with numform. The catalyst and
' component handlers write a calculation choice into the context first, then update the controls
' that depend on it. Assigning ControlContext raises ControlContextChange, so listeners react only
' after the base value is replaced.
Imports Infragistics.Win.UltraWinGrid
Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    ''' <summary>
    ''' These fields are declared WithEvents so that Handles clauses on this class can bind to their
    ''' events.
    ''' </summary>
    Public WithEvents cmdNormalize As System.Windows.Forms.Button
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
    Public WithEvents frmAct As System.Windows.Forms.GroupBox
    Private WithEvents UltraGrid_Reaction As Infragistics.Win.UltraWinGrid.UltraGrid
    Public WithEvents CboRxn As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' The getter and setter both go through the base property, so the base class stays the only
    ''' store of the context object.
    ''' </summary>
    Public Overrides Property ControlContext() As Object
        Get
            ControlContext = MyBase.ControlContext
        End Get
        Set(ByVal vNewValue As Object)
            ' The base value is assigned before the event is raised, so ControlContextChange
            ' handlers that read ControlContext see the new object.
            MyBase.ControlContext = vNewValue
            RaiseEvent ControlContextChange()
        End Set
    End Property

    Protected Overrides ReadOnly Property HelpID As Integer
        Get
            ' The help identifier depends on the caption of the selected tab, and the captions
            ' must match exactly. Any caption not listed falls back to the same value as "Vessel".
            Select Case SSTabrcstrconfig.SelectedTab.Text
                Case "Vessel" : HelpID = 37
                Case "Catalyst" : HelpID = 38
                Case "Disengagement" : HelpID = 39
                Case "Heat Transfer" : HelpID = 13
                Case "Holdups" : HelpID = 41
                Case "Reactions" : HelpID = 61
                Case "Fire" : HelpID = 66
                Case Else : HelpID = 37
            End Select
        End Get
    End Property
    Public ReadOnly Property ATVBPrintStyle As Object
        Get
            Return Nothing
        End Get
    End Property

    Private Sub CboAct_Click()
        If UpDownArrow Then Exit Sub
        SaveActName()
    End Sub

    Private Sub CboAct_KeyPress(ByRef KeyAscii As Short)
    End Sub

    Private Sub CboAct_LostFocus()
        SaveActName()
    End Sub

    Private Sub SaveActName()
    End Sub

    Private Sub cboCatalyst_Change()
        ' String.Equals compares ordinally and is case-sensitive. Any other text, including a
        ' different spelling or casing, disables all five constant fields.
        If String.Equals(cboCatalyst.Text, ("Time-dependant")) Then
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
        ' The choice is written to the context before cboCatalyst_Change runs. The enabled state
        ' of the constant fields therefore always follows the text that was just stored.
        ControlContext.Cat_calc.value = cboCatalyst.Text
        cboCatalyst_Change()
    End Sub


    Private Sub cboComponent_Click() Handles cboComponent.SelectedIndexChanged
        ' This skips the handler while boolInitForm is set, so filling the combo during setup does
        ' not push values into the context.
        If boolInitForm Then Exit Sub
        Dim intValue As Short

        ' The component list is assigned first because compset is read from
        ' componentlist.components afterwards. InitInertList and the basis refresh then work on
        ' the new set.
        ControlContext.componentlist.value = cboComponent.Text
        compset = ControlContext.componentlist.components
        InitInertList()
        ' The value 1 is passed to cboinitbasis_Click to redo the initial basis handling after the
        ' component set changes.
        intValue = 1
        cboinitbasis_Click(intValue)

    End Sub


    ''' <summary>
    ''' The units are set before the value is read, so value("CurrentUnits") returns the stored
    ''' cooling heat capacity expressed in the newly chosen units.
    ''' </summary>
    Private Sub cbocpcooluom_Click() Handles CpcoolUnitCombo.SelectedIndexChanged
        'Display Cooling Ht. capacity
        ControlContext.cpcool.Units = CpcoolUnitCombo.Text
        CpcoolTextBox.Text = FormatAsString(ControlContext.cpcool.value("CurrentUnits"), numform)
    End Sub


    Private Sub cboDensUOM_Click() Handles cboDensUOM.SelectedIndexChanged
        'Display Catalyst Density
        ControlContext.CatDensity.Units = cboDensUOM.Text
        txtCatDens.Text = FormatAsString(ControlContext.CatDensity.value("CurrentUnits"), numform)
    End Sub


    Private Sub cbodiseng_Click() Handles cbodiseng.SelectedIndexChanged
        ' The combo text is stored as the disengagement selection. No text box is refreshed here.
        ControlContext.disengagement.value = cbodiseng.Text
    End Sub


    Private Sub cbocoup_Click() Handles cbocoup.SelectedIndexChanged
        ControlContext.coupling_calc.value = cbocoup.Text
    End Sub


    ''' <summary>
    ''' The area, heat capacity and diameter handlers below repeat the set-units-then-redisplay
    ''' pattern. Reversing the two lines in any of them would show the old value in the old units.
    ''' </summary>
    Private Sub cboaintuom_Click() Handles cboaintuom.SelectedIndexChanged
        ControlContext.A_int.Units = cboaintuom.Text
        txtaint.Text = FormatAsString(ControlContext.A_int.value("CurrentUnits"), numform)
    End Sub

    Private Sub cboawalluom_Click() Handles cboawalluom.SelectedIndexChanged
        ControlContext.Aenv.Units = cboawalluom.Text
        txtawall.Text = FormatAsString(ControlContext.Aenv.value("CurrentUnits"), numform)
    End Sub


    Private Sub cbocpintuom_Click() Handles cbocpintuom.SelectedIndexChanged
        ControlContext.Cp_int.Units = cbocpintuom.Text
        txtcpint.Text = FormatAsString(ControlContext.Cp_int.value("CurrentUnits"), numform)
    End Sub

    Private Sub cbocpwalluom_Click() Handles CpwallUnitCombo.SelectedIndexChanged
        ControlContext.Cp_Vessel.Units = CpwallUnitCombo.Text
        CpwallTextBox.Text = FormatAsString(ControlContext.Cp_Vessel.value("CurrentUnits"), numform)
    End Sub

    Private Sub cbodiamuom_Click() Handles cbodiamuom.SelectedIndexChanged
        ControlContext.D_Tank.Units = cbodiamuom.Text
        txtdiam.Text = FormatAsString(ControlContext.D_Tank.value("CurrentUnits"), numform)
    End Sub

End Class

Option Strict Off
Option Explicit On
Imports System.Math
Imports System.Windows

Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

#Region "Main code"

    Private Sub SetBasisOptions()
        ' Saved before Clear, which drops the current selection, so the earlier choice can be
        ' restored.
        Dim CurSelected As String = _cboinitbasis_1.Text
        _cboinitbasis_1.Items.Clear()
        _cboinitbasis_1.Items.Add("Fraction")
        ' Holdup is offered only while all four target boxes are unchecked.
        If Chktmass.Checked = False And chktmoles.Checked = False And VolumeSpecCheck.Checked = False And chkadspec.Checked = False Then
            _cboinitbasis_1.Items.Add("Holdup")
            If CurSelected <> "" Then _cboinitbasis_1.Text = CurSelected
        Else
            ' Fraction is then the only item left.
            _cboinitbasis_1.Text = "Fraction"
        End If
    End Sub

    ''' <summary>
    ''' The inert (pad) component is "None" or one of the components.
    ''' </summary>
    Private Sub InitInertList()
        cboInert.Items.Clear()
        cboInert.Items.Add("None")
        For Each comp In Utils.compset
            cboInert.Items.Add(CStr(comp))
        Next
        Utils.SetCboText(cboInert, ControlContext.inert.value)
    End Sub

    ''' <summary>
    ''' The form's load: fills every combo and box from the block, then the values, the
    ''' composition and the reaction sets. boolInitForm stays True meanwhile, so the handlers
    ''' that change specs or rebuild the composition skip their work. Unit combos are filled
    ''' before the options whose handlers show values in them.
    ''' </summary>
    Private Sub init_form()
        If ControlContext Is Nothing Then Exit Sub
        boolInitForm = True

        Utils.InitCbo(cboComponent, ControlContext.componentlist)
        Utils.compset = ControlContext.componentlist.components
        Utils.InitCbo(cboValidPhase, ControlContext.ValidPhases)
        Utils.InitCbo(cboVesTyp, ControlContext.VsType)
        Utils.InitCbo(cboHeadTyp, ControlContext.HeadType)
        Utils.InitCboUOM(cbolenguom, ControlContext.l)
        Utils.InitCboUOM(cbodiamuom, ControlContext.diam)

        Utils.InitCbo(cboCatalyst, ControlContext.Cat_calc)
        Utils.InitCboUOM(cboDensUOM, ControlContext.CatDensity)

        Utils.InitCbo(cbodiseng, ControlContext.disengagement)
        Utils.InitCbo(cbocoup, ControlContext.coupling_calc)
        Utils.InitCbo(cboswell, ControlContext.alpha_calc)
        Utils.InitCbo(cboStream, ControlContext.OutStream)

        Utils.InitCboUOM(cboQruom, ControlContext.qr)
        Utils.InitCboUOM(cboflmuom, ControlContext.fl_med)
        Utils.InitCboUOM(cboTmeduom, ControlContext.T_med)
        Utils.InitCboUOM(cbolamdauom, ControlContext.lambdaheat)
        Utils.InitCboUOM(cboUAuom, ControlContext.UA)
        Utils.InitCboUOM(cboheatcpuom, ControlContext.heatcp)
        Utils.InitCboUOM(cboTmedinuom, ControlContext.Tmed_in)
        Utils.InitCboUOM(cboL_UA_Topuom, ControlContext.L_UA_Top)
        Utils.InitCboUOM(cboL_UA_Botuom, ControlContext.L_UA_Bot)
        Utils.InitCboUOM(cboMassMedUOM, ControlContext.Mass_med)
        Utils.InitCbo(cbohtopt, ControlContext.heatopt)
        Utils.InitCboUOM(cboTventuom, ControlContext.tvent)
        Utils.InitCboUOM(cbotcooluom, ControlContext.Tcool)
        Utils.InitCboUOM(cbouacooluom, ControlContext.UAcool)
        Utils.InitCboUOM(FmCoolUomComboBox, ControlContext.fmcool)
        Utils.InitCboUOM(CpCoolUomComboBox, ControlContext.cpcool)
        Utils.InitCboUOM(cbotcool_inuom, ControlContext.Tcool_in)
        Utils.InitCboUOM(QCoolrUomComboBox, ControlContext.Qcoolr)
        Utils.InitCboUOM(cboL_UACool_Topuom, ControlContext.L_UACool_Top)
        Utils.InitCboUOM(cboL_UACool_Botuom, ControlContext.L_UACool_Bot)
        Utils.InitCbo(cbocoolopt, ControlContext.coolopt)
        Utils.InitCboUOM(cbomwalluom, ControlContext.M_Vessel)
        Utils.InitCboUOM(CpWallUomComboBox, ControlContext.Cp_Vessel)
        Utils.InitCboUOM(cboawalluom, ControlContext.Aenv)
        Utils.InitCboUOM(cbouambuom, ControlContext.Uenv)
        Utils.InitCboUOM(cbouintuom, ControlContext.U_int)
        Utils.InitCboUOM(cbocpintuom, ControlContext.Cp_int)
        Utils.InitCboUOM(cbomintuom, ControlContext.M_int)
        Utils.InitCboUOM(cboaintuom, ControlContext.A_int)
        Utils.InitCboUOM(cboulwalluom, ControlContext.ul_wall)
        Utils.InitCboUOM(cbouvwalluom, ControlContext.uv_wall)
        Utils.InitCboUOM(cbouwalluom, ControlContext.u_wall)
        ' The wet-wall box before EqpOpt, whose handler reads it; its handler sets the wall
        ' coefficient fields also when the box stays unchecked.
        WetCheckBox.Checked = (ControlContext.WallWetHtc.value = "Yes")
        chkwetp_Click()
        ' EqpOpt before the internal option: its handler runs cboEqpOpt_Click again.
        Utils.InitCbo(cboEqpOpt, ControlContext.EqHeatOpt)
        Utils.InitCbo(QCalComboBox, ControlContext.IntHtOpt)

        InitInertList()
        Utils.InitCboUOM(cbopressuom, ControlContext.p)
        Utils.InitCboUOM(cbotempuom, ControlContext.T)
        Utils.InitCboUOM(cbotmassuom, ControlContext.Mm)
        Utils.InitCboUOM(cbotmolesuom, ControlContext.m)
        Utils.InitCboUOM(cbovolluom, ControlContext.Vl)

        ' A deactivation constant other than 0 means the catalyst deactivation is modelled.
        If ControlContext.Cat_deact.value <> 0 Then chkcat.Checked = True Else chkcat.Checked = False
        chkcat_Click()
        If ControlContext.IgnoreCatVol.value = "Yes" Then chkIgnoreCatVol.Checked = True Else chkIgnoreCatVol.Checked = False
        If ControlContext.disengswt.value = "Yes" Then ChkDisengSwt.Checked = True Else ChkDisengSwt.Checked = False
        If ControlContext.fireswt.value = "Yes" Then ChkFireCalcs.Checked = True Else ChkFireCalcs.Checked = False

        Update_values()

        ' Composition basis: Mole or Mass, Fraction or Holdup, then the phase; InitCompSpec
        ' then picks the basis the block's specs are set on.
        _cboinitbasis_0.Items.Clear()
        _cboinitbasis_0.Items.Add("Mole")
        _cboinitbasis_0.Items.Add("Mass")
        _cboinitbasis_0.Text = "Mole"
        _cboinitbasis_1.Items.Clear()
        _cboinitbasis_1.Items.Add("Fraction")
        _cboinitbasis_1.Items.Add("Holdup")
        _cboinitbasis_1.Text = "Fraction"
        Populatecboinitbasis2()
        _cboinitbasis_2.Text = "Total"
        SetBasisOptions()
        InitCompSpec()

        RxnCfgInstances = New Collection
        RxnCfgContainers = New Collection
        GetARTRxnStructureInstances(RxnCfgContainers, RxnCfgInstances)
        InitRxnCfgListBox()
        InitCboRxn()
        UpdateButton()
        BuildTable2()

        boolInitForm = False
    End Sub
#End Region
End Class

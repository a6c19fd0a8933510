Imports Simulator

''' <summary>RCSTR3Conf opened on a three-phase reactor block, as the host opens it.</summary>
<TestFixture>
Public Class RCSTR3ConfTests
    Inherits FormTests

    ''' <summary>
    ''' Passes the ProgId the host uses and the block file; the base fixture opens a fresh copy of
    ''' that block before each test, so edits never carry over between tests.
    ''' </summary>
    Public Sub New()
        MyBase.New("LorraBex38_0.RCSTR3Conf", "rcstr3.blk")
    End Sub

    ''' <summary>
    ''' Recursively collects every ComboBox under a control, descending into containers but skipping
    ''' each FireConf subtree, since FireConf fills its combos only when its tab is shown.
    ''' </summary>
    Private Function Combos(ByVal c As Control) As IEnumerable(Of ComboBox)
        ' FireConf fills its own combos when its tab is shown.
        Return c.Controls.Cast(Of Control).Where(Function(x) Not TypeOf x Is FireConf).SelectMany(Function(x) If(TypeOf x Is ComboBox, {DirectCast(x, ComboBox)}, Combos(x)))
    End Function

    ''' <summary>Each "combo variable textbox unit": choosing the unit sets the variable's units and
    ''' shows its value in them.</summary>
    Private Sub Redisplays(ByVal ParamArray specs() As String)
        ' Each spec holds four space-separated words (combo, variable path on the block, textbox,
        ' unit), so units such as "kW/m2/K" must contain no spaces.
        For Each u In specs
            Dim w = u.Split(" "c)
            Pick(w(0), w(3))
            ' The chosen unit must become the block variable's own Units, not only a display
            ' setting on the form.
            Assert.AreEqual(w(3), blk.Resolve(w(1)).Units, w(0))
            ' The textbox must show the variable's value converted into the chosen unit, formatted
            ' with at least one decimal and up to seven more, so 2 shows as "2.0".
            Assert.AreEqual(DynamicsShared.VBUtils_class.FormatAsString(blk.Resolve(w(1)).Value(w(3)), "#0.0######"), F(w(2)).Text, w(0))
        Next
    End Sub

    Private Function Shown(ByVal tabs As String, ByVal page As String) As Boolean
        ' Matches pages by Name against TabPages, so a page taken out of the collection counts as
        ' not shown.
        Return DirectCast(F(tabs), TabControl).TabPages.Cast(Of TabPage).Any(Function(p) p.Name = page)
    End Function

    ''' <summary>Brings a tab page to the front, as a user does before using its buttons.</summary>
    Private Sub Tab(ByVal n As Integer)
        ' Selects the page by its name suffix, not its position, because pages hidden by switches
        ' shift the positions of the pages after them.
        F("SSTabrcstrconfig").SelectedTab = F("_SSTabrcstrconfig_TabPage" & n)
        TestHost.Pump()
    End Sub

    ' 1
    <Test>
    Public Sub OpeningFillsTheFormFromTheBlock()
        ' The caption joins the form's title and the block name R3.
        Assert.AreEqual("RCSTR Configure : R3", win.Text)
        ' Every combo except CboRxn must have been filled from the block on opening; FireConf's
        ' combos are left out by Combos.
        Dim empty = Combos(F("SSTabrcstrconfig")).Where(Function(c) c.Items.Count = 0 AndAlso c.Name <> "CboRxn").Select(Function(c) c.Name).ToList()
        Assert.IsEmpty(empty)
        ' The opening values shown must match those saved in rcstr3.blk: pressure 2 bar shows as
        ' "2.0", catalyst density 1200 in its default unit.
        Assert.AreEqual({"Main", "Vapor-Liquid-Liquid", "LMTD", "Constant Temperature", "bar", "2.0", "1200.0", "Internals & Wall", "Vent", "Vapor-only"},
                        {F("cboComponent").Text, F("cboValidPhase").Text, F("cbohtopt").Text, F("cbocoolopt").Text, F("cbopressuom").Text,
                         F("txtpress").Text, F("txtCatDens").Text, F("QCalComboBox").Text, F("cboStream").Text, F("cboFlowType").Text})
        Assert.AreEqual({True, True, True, True, False, False}, {F("chkLiqHead").Checked, F("chkcat").Checked, F("ChkDisengSwt").Checked,
                         F("ChkFireCalcs").Checked, F("chkenvht").Checked, F("Chkpspec").Checked})
        ' The three initial-condition basis combos are indexed 0 to 2 by their control names.
        Assert.AreEqual({"Mole", "Holdup", "Total"}, {F("_cboinitbasis_0").Text, F("_cboinitbasis_1").Text, F("_cboinitbasis_2").Text})
        Assert.AreEqual({"WATER", "15.000"}, {Cell("UltraGrid1", 0, 0), Cell("UltraGrid1", 0, 1)})
        ' Rx2 and Rx3 are the sets still available, while Rx1 is already chosen and so appears in
        ' List2.
        Assert.AreEqual({"Rx2", "Rx3"}, Items("List1"))
        Assert.AreEqual({"Rx1"}, Items("List2"))
        Assert.AreEqual("Rx1", F("CboRxn").Text)
        ' Row 0 of the activity grid holds reaction names and row 1 their activities, so column 1
        ' is R1 with 1 and column 2 is R2 with 0.5.
        Assert.AreEqual({"R1", "R2", "1", "0.5"}, {Cell("UltraGrid_Reaction", 0, 1), Cell("UltraGrid_Reaction", 0, 2),
                         Cell("UltraGrid_Reaction", 1, 1), Cell("UltraGrid_Reaction", 1, 2)})
        ' A consistent block shows "OK" and the simulation reports zero degrees of freedom.
        Assert.AreEqual({"OK", 0}, {F("lblDOF").Text, blk.Application.Simulation.degrees})
    End Sub

    ' 2
    <Test>
    Public Sub ComponentListAndPhasesAreStoredAndTheFieldsFollow()
        Pick("cboComponent", "Light")
        ' The component list is stored on the block as soon as it is picked.
        Assert.AreEqual("Light", blk.componentlist.value)
        ' The list "Light" holds WATER and METHANOL, giving one composition row for each.
        Assert.AreEqual(2, F("UltraGrid1").Rows.Count)
        ' The inert pad choices are "None" followed by the components of the list.
        Assert.AreEqual({"None", "WATER", "METHANOL"}, Items("cboInert"))
        ' Picking the Drain outlet enables its beta box while vapour and liquid can both be
        ' present.
        Pick("cboStream", "Drain")
        Assert.IsTrue(F("txtFTbeta").Enabled)
        Pick("cboValidPhase", "Liquid-Only")
        ' Liquid-Only disables the drain's beta box and enables the vent temperature.
        Assert.AreEqual("Liquid-Only", blk.ValidPhases.value)
        Assert.IsTrue(F("txtTvent").Enabled)
        Assert.IsFalse(F("txtFTbeta").Enabled)
        Pick("cboValidPhase", "Vapor-Only")
        ' Vapor-Only disables the vent temperature and also the liquid-level heat-transfer fields,
        ' top and bottom.
        Assert.IsFalse(F("txtTvent").Enabled)
        Assert.IsFalse(F("txtL_UA_Top").Enabled)
        Assert.IsFalse(F("cboL_UACool_Botuom").Enabled)

        ' A list that holds no components yet shows an empty grid.
        Reopen(Function(t) t.Replace("@complist Light WATER METHANOL", "@complist Light"))
        ' After the reopen, "Light" names no components, so picking it must empty the grid rather
        ' than keep the old rows.
        Pick("cboComponent", "Light")
        Assert.AreEqual(0, F("UltraGrid1").Rows.Count)
    End Sub

    ' 3
    <Test>
    Public Sub VesselGeometryIsStored()
        Pick("cboVesTyp", "Horizontal")
        ' A horizontal vessel relabels the length field "Length:"; the spherical case at the end
        ' expects "Height:".
        Assert.AreEqual({"Horizontal", "Length:"}, {blk.VsType.value, F("lbllength").Text})
        Pick("cboHeadTyp", "Flat")
        Assert.AreEqual("Flat", blk.HeadType.value)
        TestHost.Type(F("txtlength"), "5")
        Assert.AreEqual(5.0, blk.l.Value("m"))
        ' Changing the diameter unit converts the shown value: 1.5 m / 0.3048 = 4.9212598 ft.
        Pick("cbodiamuom", "ft")
        Assert.AreEqual("4.9212598", F("txtdiam").Text)
        TestHost.Type(F("txtdiam"), "10")
        ' A value typed in feet is stored converted, so 10 ft × 0.3048 = 3.048 m.
        Assert.AreEqual(3.048, blk.diam.Value("m"), 0.000001)
        F("chkLiqHead").Checked = False
        ' Unchecking the liquid-head box stores "No" on the block.
        Assert.AreEqual("No", blk.LiquidHead.value)
    End Sub

    ' 4
    <Test>
    Public Sub AdvancedSwitchesShowOrHideTheirTabs()
        F("ChkDisengSwt").Checked = False
        Assert.AreEqual("No", blk.disengswt.value)
        ' Turning disengagement off removes its page from the tab control.
        Assert.IsFalse(Shown("SSTabrcstrconfig", "_SSTabrcstrconfig_TabPage2"))
        F("ChkFireCalcs").Checked = False
        Assert.AreEqual("No", blk.fireswt.value)
        Assert.IsFalse(Shown("SSTabrcstrconfig", "_SSTabrcstrconfig_TabPage6"))
        F("ChkDisengSwt").Checked = True
        F("ChkFireCalcs").Checked = True
        ' With both switches back on all seven pages return, and Disengagement is back at index 2
        ' rather than appended at the end.
        Assert.AreEqual(7, F("SSTabrcstrconfig").TabPages.Count)
        Assert.AreEqual("Disengagement", F("SSTabrcstrconfig").TabPages(2).Text)
    End Sub

    ' 5
    <Test>
    Public Sub CatalystSettingsAreStored()
        Pick("cboCatalyst", "Constant")
        ' The Constant catalyst option disables the rate-constant box.
        Assert.AreEqual("Constant", blk.Cat_calc.value)
        Assert.IsFalse(F("txtconstk1").Enabled)
        TestHost.Type(F("txtdeaconst"), "0.02")
        Assert.AreEqual(0.02, blk.Cat_deact.value)
        Pick("cboDensUOM", "g/cm3")
        ' The stored 1200 in kg/m3 redisplays as 1.2 g/cm3.
        Assert.AreEqual("1.2", F("txtCatDens").Text)
        TestHost.Type(F("txtCatDens"), "1.5")
        ' 1.5 g/cm3 is stored as 1500 kg/m3.
        Assert.AreEqual(1500.0, blk.CatDensity.Value("kg/m3"), 0.000001)
        TestHost.Type(F("txtBedVoidage"), "0.35")
        Assert.AreEqual(0.35, blk.BedVoidage.value)
        F("chkcat").Checked = False
        ' Unchecking the catalyst resets deactivation to 0 and disables the catalyst-dimensions
        ' frame.
        Assert.AreEqual(0.0, blk.Cat_deact.value)
        Assert.IsFalse(F("Frmcatdim").Enabled)
        F("chkIgnoreCatVol").Checked = True
        Assert.AreEqual("Yes", blk.IgnoreCatVol.value)
    End Sub

    ' 6
    <Test>
    Public Sub DisengagementSwellingAndOutletFlowAreStored()
        Pick("cbodiseng", "Bubbly")
        Pick("cbocoup", "Sheppard")
        Pick("cboswell", "Local")
        TestHost.Type(F("txtC0"), "1.1")
        ' The disengagement, coupling and swelling choices and C0 are all stored on the block.
        Assert.AreEqual({"Bubbly", "Sheppard", "Local", 1.1}, {blk.disengagement.value, blk.coupling_calc.value, blk.alpha_calc.value, blk.C0.value})
        ' The void-fraction box stays disabled until an outlet whose flow type is user-specified
        ' is chosen.
        Assert.IsFalse(F("txtFTvf").Enabled)
        Pick("cboStream", "Drain")
        ' Choosing Drain loads that outlet's own location, flow type and void fraction from the
        ' block.
        Assert.AreEqual({"Drain", "Bottom", "User-specified", "0.2"}, {blk.OutStream.value, F("txtFlowLoc").Text, F("cboFlowType").Text, F("txtFTvf").Text})
        TestHost.Type(F("txtFTvf"), "0.3")
        TestHost.Type(F("txtFTbeta"), "0.6")
        ' Void fraction and beta are stored per outlet, keyed by the stream name.
        Assert.AreEqual({0.3, 0.6}, {blk.FlowVF("Drain").value, blk.FlowBeta("Drain").value})
        Pick("cboFlowType", "Homogeneous")
        Assert.AreEqual("Homogeneous", blk.FlowType("Drain").value)
        ' A homogeneous outlet disables the void-fraction box again.
        Assert.IsFalse(F("txtFTvf").Enabled)
    End Sub

    ' 7
    <Test>
    Public Sub HeatingAndCoolingOptionsValuesAndUnits()
        ' Page 3 is brought forward first, as a user would before using its controls.
        Tab(3)
        Pick("cbohtopt", "Specified Duty")
        Assert.AreEqual("Specified Duty", blk.heatopt.value)
        ' Specified Duty shows and enables the duty box and hides the UA box.
        Assert.AreEqual({True, False, True, False}, {F("txtQr").Enabled, F("txtUA").Enabled, F("txtQr").Visible, F("txtUA").Visible})
        TestHost.Type(F("txtQr"), "150")
        Assert.AreEqual(150.0, blk.qr.Value("kW"), 0.000001)
        Pick("cbohtopt", "Dynamic")
        ' Dynamic heating shows the medium outlet temperature stored in the block and enables the
        ' medium mass.
        Assert.AreEqual({"140.0", "True"}, {F("txtTmed").Text, F("txtMassMed").Enabled.ToString})
        Assert.AreEqual({True, True, False}, {F("txtUA").Visible, F("txtTmedin").Visible, F("txtlamda").Visible})
        ' Index 1 of the heating tabs holds the cooling options.
        F("tabHeating").SelectedIndex = 1
        Pick("cbocoolopt", "LMTD")
        ' LMTD cooling enables the coolant flow box.
        Assert.AreEqual({"LMTD", "True"}, {blk.coolopt.value, F("FmCoolTextBox").Enabled.ToString})
        ' LMTD shows the UA and coolant-flow boxes and hides the duty and coolant-temperature
        ' boxes.
        Assert.AreEqual({True, False, True, False}, {F("txtuacool").Visible, F("QCoolrTextBox").Visible, F("FmCoolTextBox").Visible, F("txtTcool").Visible})
        ' Each heating and cooling unit combo is checked to store its unit on the block and
        ' redisplay the converted value.
        Redisplays("cboQruom qr txtQr MW", "cboflmuom fl_med txtflm kg/s", "cboTmeduom Tmed_out txtTmed K", "cbolamdauom lambdaheat txtlamda J/kg",
                   "cboUAuom UA txtUA W/K", "cboheatcpuom heatcp txtheatcp J/kg/K", "cboTmedinuom Tmed_in txtTmedin F", "cboL_UA_Topuom L_UA_Top txtL_UA_Top ft",
                   "cboL_UA_Botuom L_UA_Bot txtL_UA_Bot cm", "cboMassMedUOM Mass_med txtMassMed lb", "cboTventuom tvent txtTvent K",
                   "cbotcooluom Tcool txtTcool K", "cbouacooluom UAcool txtuacool W/K", "FmCoolUomComboBox fmcool FmCoolTextBox kg/s",
                   "CpCoolUomComboBox cpcool CpCoolTextBox J/kg/K", "cbotcool_inuom Tcool_in txttcool_in K", "QCoolrUomComboBox Qcoolr QCoolrTextBox W",
                   "cboL_UACool_Topuom L_UACool_Top txtL_UACool_Top ft", "cboL_UACool_Botuom L_UACool_Bot txtL_UACool_Bot ft")
    End Sub

    ' 8
    <Test>
    Public Sub EquipmentHeatTransferAndInternals()
        ' The block's wall is not wet: the wet-wall coefficients are off from the start.
        Assert.AreEqual({False, False, True}, {F("txtuvwall").Enabled, F("txtulwall").Enabled, F("txtuwall").Enabled})
        Pick("QCalComboBox", "Internals Only")
        Assert.AreEqual("Internals Only", blk.IntHtOpt.value)
        Assert.AreEqual({False, False}, {F("WetCheckBox").Enabled, F("txtuwall").Enabled})
        ' With no equipment heat transfer the vessel-mass box is disabled and the third heating
        ' page is removed.
        Pick("cboEqpOpt", "NoHeatTransfer")
        Assert.AreEqual("NoHeatTransfer", blk.EqHeatOpt.value)
        Assert.IsFalse(F("MWallTextBox").Enabled)
        Assert.IsFalse(Shown("tabHeating", "_tabHeating_TabPage3"))
        F("chkenvht").Checked = True
        ' Environmental heat transfer is stored and enables the ambient U box.
        Assert.AreEqual({"Yes", "True"}, {blk.EnvHtTrans.value, F("txtuamb").Enabled.ToString})
        ' The vessel area row has its own place, off the ambient U row.
        Assert.IsFalse(F("txtawall").Bounds.IntersectsWith(F("txtuamb").Bounds) Or F("lblawall").Bounds.IntersectsWith(F("lbluamb").Bounds))
        Pick("cboEqpOpt", "HeatTransferVarTemp")
        Pick("QCalComboBox", "Internals & Wall")
        ' Restoring variable-temperature equipment with internals and wall puts the third heating
        ' page back.
        Assert.IsTrue(Shown("tabHeating", "_tabHeating_TabPage3"))
        F("WetCheckBox").Checked = True
        ' A wet wall enables the separate vapour and liquid wall coefficients and disables the
        ' single wall coefficient.
        Assert.AreEqual({"Yes", "True", "False"}, {blk.WallWetHtc.value, F("txtuvwall").Enabled.ToString, F("txtuwall").Enabled.ToString})
        TestHost.Type(F("MWallTextBox"), "2500")
        TestHost.Type(F("txtuint"), "600")
        Pick("cbouintuom", "kW/m2/K")
        ' The internal coefficient is stored as 600 W/m2/K and redisplays as 0.6 in kW/m2/K.
        Assert.AreEqual({2500.0, 600.0, "0.6"}, {blk.M_Vessel.Value("kg"), blk.U_int.Value("W/m2/K"), F("txtuint").Text})
        Redisplays("cbouambuom Uenv txtuamb kW/m2/K", "cbouwalluom u_wall txtuwall kW/m2/K", "cboulwalluom ul_wall txtulwall kW/m2/K", "cbouvwalluom uv_wall txtuvwall kW/m2/K")
    End Sub

    ' 9
    <Test>
    Public Sub InitialConditionSpecsSetTheBlockSpecs()
        Tab(4)
        Pick("_cboinitbasis_1", "Fraction")
        ' The Fraction basis disables the total-mass check and leaves the block underspecified.
        Assert.AreEqual({False, "Underspecified"}, {F("Chktmass").Enabled, F("lblDOF").Text})
        F("Chkpspec").Checked = True
        ' Fixing pressure as an initial spec frees energy and enables the total-mass check.
        Assert.AreEqual({"Initial", "Free", "True", "True"}, {blk.p.spec, blk.E.spec, F("txtpress").Enabled.ToString, F("Chktmass").Enabled.ToString})
        F("Chktspec").Checked = True
        ' Fixing temperature takes over from pressure: pressure is freed and its box is unchecked.
        Assert.AreEqual({"Initial", "Free", "Free", "False"}, {blk.T.spec, blk.p.spec, blk.E.spec, F("Chkpspec").Checked.ToString})
        Pick("cboInert", "TOLUENE")
        Assert.AreEqual("TOLUENE", blk.inert.value)
        F("Chkpspec").Checked = True
        ' Checking pressure with a TOLUENE pad keeps temperature initial and frees the inert's
        ' holdup.
        Assert.AreEqual({"Initial", "Initial", "Free"}, {blk.p.spec, blk.T.spec, blk.mc("TOLUENE").spec})
        F("Chktmass").Checked = True
        ' A fixed total mass frees the first component's fraction and the inert's fraction and
        ' keeps the other fractions initial.
        Assert.AreEqual({"Initial", "Free", "Initial", "Free"}, {blk.Mm.spec, blk.z("WATER").spec, blk.z("METHANOL").spec, blk.z("TOLUENE").spec})
        TestHost.Type(F("txttmass"), "900")
        ' The typed total mass is stored in kilograms.
        Assert.AreEqual(900.0, blk.Mm.Value("kg"))
        Redisplays("cbotmassuom Mm txttmass lb", "cbotempuom T txttemp K", "cbotmolesuom m txttmoles mol", "cbovolluom Vl txtvoll L")
        ' After the unit changes the specs are consistent again.
        Assert.AreEqual("OK", F("lblDOF").Text)
        ' Unchecking the total puts back the model's default specs: every mole holdup, inert too.
        F("Chktmass").Checked = False
        Assert.AreEqual({"Free", "Initial", "Overspecified"}, {blk.Mm.spec, blk.mc("TOLUENE").spec, F("lblDOF").Text})
        ' Setting the pad to None keeps pressure the one initial spec in place of energy.
        F("Chktspec").Checked = False
        Pick("cboInert", "None")
        ' With no pad, pressure stays the initial spec and energy remains free.
        Assert.AreEqual({"Initial", "Free"}, {blk.p.spec, blk.E.spec})
    End Sub

    ' 10
    <Test>
    Public Sub CompositionGridShowsStoresAndNormalises()
        Tab(4)
        ' The block's 15 kmol of water shows in kmol with three decimals.
        Assert.AreEqual({"kmol", "15.000"}, {F("cbocompuom").Text, Cell("UltraGrid1", 0, 1)})
        Pick("_cboinitbasis_0", "Mass")
        Pick("cbocompuom", "tonne")
        ' 15 kmol of water at about 18.015 kg/kmol is about 270 kg, shown as 0.270 tonne.
        Assert.AreEqual("0.270", Cell("UltraGrid1", 0, 1))
        EditCell("UltraGrid1", 1, 1, "0.5", Keys.Enter)
        ' An edit ended with Enter is stored: 0.5 tonne becomes 500 kg.
        Assert.AreEqual(500.0, blk.mmc("METHANOL").Value("kg"), 0.000001)
        EditCell("UltraGrid1", 1, 1, "0.9", Keys.Escape)
        ' An edit ended with Escape is discarded, both on the block and in the cell.
        Assert.AreEqual({500.0, "0.500"}, {blk.mmc("METHANOL").Value("kg"), Cell("UltraGrid1", 1, 1)})
        Pick("_cboinitbasis_1", "Fraction")
        Pick("_cboinitbasis_0", "Mole")
        EditCell("UltraGrid1", 0, 1, "0.9", Keys.Enter)
        ' On the mole-fraction basis a typed 0.9 is stored as the fraction itself.
        Assert.AreEqual(0.9, blk.z("WATER").value)
        F("cmdNormalize").PerformClick()
        ' Normalise divides each fraction by their sum, 1.4 here, so water becomes 0.9 / 1.4 ≈
        ' 0.642857.
        Assert.AreEqual(0.9 / 1.4, blk.z("WATER").value, 0.000001)
        ' Fractions show with five decimals.
        Assert.AreEqual("0.64286", Cell("UltraGrid1", 0, 1))
        ' With % shown: 100 % stays, another sum is rescaled to fractions summing to 1.
        Pick("cbocompuom", "%")
        ' The sum already shows as 100 %, so normalising leaves water at 0.9 / 1.4.
        F("cmdNormalize").PerformClick()
        Assert.AreEqual(0.9 / 1.4, blk.z("WATER").Value("frac"), 0.000001)
        EditCell("UltraGrid1", 0, 1, "90", Keys.Enter)
        F("cmdNormalize").PerformClick()
        ' After water is set to 90 % the sum is no longer 100, and normalising rescales the
        ' fractions to sum to exactly 1.
        Assert.AreEqual(1.0, blk.z("WATER").Value("frac") + blk.z("METHANOL").Value("frac") + blk.z("TOLUENE").Value("frac"), 0.000001)

        ' A case with no composition yet: the first component is freed, and Normalise leaves the
        ' zeros.
        Reopen(AddressOf NoComposition)
        Tab(4)
        Pick("_cboinitbasis_1", "Fraction")
        ' With every fraction at zero, the first component is freed and the others stay initial.
        Assert.AreEqual({"Free", "Initial"}, {blk.z("WATER").spec, blk.z("METHANOL").spec})
        F("cmdNormalize").PerformClick()
        ' Normalising a zero sum leaves every fraction at zero.
        Assert.AreEqual({0.0, 0.0}, {blk.z("WATER").value, blk.z("METHANOL").value})
    End Sub

    ' 11
    <Test>
    Public Sub ReactionSetsSwitchesAndDialogs()
        Tab(5)
        F("chkRcstrswt").Checked = True
        ' The switch is stored as "Yes" in disablereacs.
        Assert.AreEqual("Yes", blk.disablereacs.value)
        TestHost.Type(F("txtusrids"), "0")
        ' With zero user reactions, their edit button is disabled.
        Assert.AreEqual({0, False}, {CInt(blk.nurid.value), F("cmdEditUReactions").Enabled})
        TestHost.Type(F("txtusrids"), "3")
        ' CloseModals closes each dialog the click opens and returns their texts; the first names
        ' the user-kinetics form for R3.
        Dim seen = TestHost.CloseModals(Sub() F("cmdEditUReactions").PerformClick())
        StringAssert.Contains("Kinetics_User : R3", seen(0))
        F("List1").SelectedIndex = 0
        F("cmdSel").PerformClick()
        ' Selecting Rx2, the first item of List1, appends it after Rx1, giving two sets with Rx2
        ' in slot 2.
        Assert.AreEqual({2, "Reactions.Rx2"}, {CInt(blk.NRxnCfg.value), blk.iRxnCfg(2).value})
        F("List2").SelectedIndex = 0
        F("cmdUnsel").PerformClick()
        ' Unselecting Rx1 shifts Rx2 down into slot 1.
        Assert.AreEqual({1, "Reactions.Rx2"}, {CInt(blk.NRxnCfg.value), blk.iRxnCfg(1).value})
        ' "Rx9" is the reply typed into the name prompt.
        TestHost.CloseModals(Sub() F("cmdNewRxn").PerformClick(), "Rx9")
        Assert.AreEqual("ARTRxnCfg", blk.Parent.resolve("Reactions.Rx9").TypeName)
        Assert.Contains("Rx9", F("List1").Items)
        ' Creating a set opens its Configure form, recorded as the document's last form view.
        Assert.AreEqual("Reactions.Rx9.Configure", blk.Application.activedocument.LastFormView)
        F("cmdEditRxn").PerformClick()
        Assert.AreEqual("Reactions.Rx2.Configure", blk.Application.activedocument.LastFormView)
        ' The new set has no activities yet: selected and chosen, its activity row is empty.
        F("List1").SelectedIndex = F("List1").FindStringExact("Rx9")
        F("cmdSel").PerformClick()
        Pick("CboRxn", "Rx9")
        ' The new Rx9 fills slot 2, and its activity row stays empty because it has no reactions
        ' yet.
        Assert.AreEqual({"Reactions.Rx9", Nothing}, {blk.iRxnCfg(2).value, Cell("UltraGrid_Reaction", 1, 1)})
        F("List2").SelectedIndex = 1
        F("cmdUnsel").PerformClick()
        ' List2 then holds Rx2 and Rx9; unselecting index 1 removes Rx9, leaving one set.
        Assert.AreEqual(1, CInt(blk.NRxnCfg.value))
    End Sub

    ' 12
    <Test>
    Public Sub ActivityGridShowsTheChosenSetAndStoresEdits()
        Tab(5)
        EditCell("UltraGrid_Reaction", 1, 2, "0.7", Keys.Enter)
        ' Row 1, column 2 is R2's activity in the first chosen set, Rx1.
        Assert.AreEqual(0.7, blk.IRxnCfgModel(1).RxnAct("R2").value)
        F("List1").SelectedIndex = 0
        F("cmdSel").PerformClick()
        Pick("CboRxn", "Rx2")
        ' The grid switches to Rx2's own reactions: R3 with activity 0.8.
        Assert.AreEqual({"R3", "0.8"}, {Cell("UltraGrid_Reaction", 0, 1), Cell("UltraGrid_Reaction", 1, 1)})
        EditCell("UltraGrid_Reaction", 1, 1, "0.25", Keys.Enter)
        ' The edit goes to the set chosen in CboRxn, which is slot 2.
        Assert.AreEqual(0.25, blk.IRxnCfgModel(2).RxnAct("R3").value)
        ' A typed text that names no set: the edit goes to set 1.
        F("CboRxn").Text = "Dealkx"
        EditCell("UltraGrid_Reaction", 1, 1, "0.4", Keys.Enter)
        ' With no set matched, column 1 is R1 of set 1.
        Assert.AreEqual(0.4, blk.IRxnCfgModel(1).RxnAct("R1").value)
    End Sub

    ' 13
    <Test>
    Public Sub FireTabHoldsFireConfOnTheSameBlock()
        Tab(6)
        Dim fire As Object = F("FireConf1")
        ' The embedded FireConf reads the same block: the API-521 standard and a design pressure
        ' of 5.0.
        Assert.AreEqual({"API-521", "5.0"}, {TestHost.Field(fire, "cboFireStd").Text, TestHost.Field(fire, "TxtDesignP").Text})
        TestHost.Field(fire, "ChkDrainCredit").CheckState = CheckState.Unchecked
        ' A change made inside FireConf is stored directly on the shared block.
        Assert.AreEqual("No", blk.DrainCredit.value)
    End Sub

    ' 14
    <Test>
    Public Sub HelpInitializeAndClose()
        Tab(5)
        F("cmdHelp").PerformClick()
        ' 2061 is the help ID the form records for this page.
        Assert.AreEqual(2061, frm.LastHelpID)
        ' A click on the run status shows the block's values again.
        blk.p.Value("bar") = 3
        Click(F("lblrunstat"))
        ' Values changed on the block behind the form show only after this refresh, so 3 bar shows
        ' as "3.0".
        Assert.AreEqual("3.0", F("txtpress").Text)
        ' So does a double click on the form, which loads it again.
        blk.p.Value("bar") = 4
        Reload()
        Assert.AreEqual("4.0", F("txtpress").Text)
        ' Initialize fixes the holdup of every component but the inert (the block's basis is holdup)
        ' and counts the specs again: energy, freed here behind the form's back, is missing.
        blk.mc("WATER").spec = "Free"
        blk.E.spec = "Free"
        F("cmdRun").PerformClick()
        ' All three holdups become initial again, including water, which was freed just before.
        Assert.AreEqual({"Initial", "Initial", "Initial"}, {blk.mc("WATER").spec, blk.mc("METHANOL").spec, blk.mc("TOLUENE").spec})
        Assert.AreEqual("Underspecified", F("lblDOF").Text)
        ' Form_User is captured before closing, because the form's fields cannot be read once it
        ' is gone.
        Dim user As Object = F("Form_User")
        win.Close()
        ' Nothing tells the teardown that the window is already closed.
        win = Nothing
        Assert.IsNull(DynamicsShared.Utils.compset)
        ' Closing clears the shared component set and the user control's context.
        Assert.IsNull(user.ControlContext)
    End Sub

    ' Faults in the rules the jobs rest on.
    <Test>
    Public Sub HoldupBasisDropsTheTotalSpecsAndPhaseBasisDropsHoldup()
        Tab(4)
        Pick("_cboinitbasis_1", "Fraction")
        F("Chkpspec").Checked = True
        F("chktmoles").Checked = True
        ' A checked total moles with the Fraction basis is stored as an initial spec.
        Assert.AreEqual("Initial", blk.m.spec)
        F("chktmoles").Checked = False
        Pick("_cboinitbasis_1", "Holdup")
        ' The Holdup basis disables total moles, volume spec and Normalise.
        Assert.AreEqual({False, False, False}, {F("chktmoles").Enabled, F("VolumeSpecCheck").Enabled, F("cmdNormalize").Enabled})
        ' The inert's holdup is initial and its fraction free.
        Assert.AreEqual({"Initial", "Free"}, {blk.mc("TOLUENE").spec, blk.z("TOLUENE").spec})
        Pick("_cboinitbasis_1", "Fraction")
        Pick("_cboinitbasis_2", "Liquid1")
        ' A phase basis of Liquid1 leaves only Fraction in the basis-1 combo.
        Assert.AreEqual({"Fraction"}, Items("_cboinitbasis_1"))
        ' The first component's phase fraction is freed, as with the overall fractions.
        Assert.AreEqual({"Initial", "Free"}, {blk.X1("METHANOL").spec, blk.X1("WATER").spec})
    End Sub

    <Test>
    Public Sub FixedPressureStaysCheckedAndTemperatureFreesEnergy()
        ' The spec is set on the block directly, so the form must not downgrade a Fixed spec to
        ' Initial or Free.
        blk.p.spec = "Fixed"
        F("Chkpspec").Checked = True
        F("Chkpspec").Checked = False
        ' The box stays checked after being unchecked, the label reads "Fixed value:", and the
        ' block keeps Fixed.
        Assert.AreEqual({True, "Fixed value:", "Fixed"}, {F("Chkpspec").Checked, F("lblpress").Text, blk.p.spec})
        F("Chktspec").Checked = True
        Assert.AreEqual({True, "Initial", "Free"}, {F("Chkpspec").Checked, blk.T.spec, blk.E.spec})
        ' Fixed pressure together with initial temperature counts as one spec too many.
        Assert.AreEqual("Overspecified", F("lblDOF").Text)
    End Sub

    <Test>
    Public Sub NewReactionSetRefusesBadAndTakenNames()
        Tab(5)
        ' A name starting with a digit is refused without a message: only the prompt appears.
        Assert.AreEqual(1, TestHost.CloseModals(Sub() F("cmdNewRxn").PerformClick(), "9Rx").Count) ' the InputBox only
        Assert.IsNull(blk.Parent.resolve("Reactions.9Rx"))
        ' Nothing was created, so no Configure form was opened.
        Assert.AreEqual("", blk.Application.activedocument.LastFormView)
        Dim seen = TestHost.CloseModals(Sub() F("cmdNewRxn").PerformClick(), "rx1")
        ' "rx1" differs from the existing Rx1 only by case, and it is refused with a message after
        ' the prompt.
        Assert.AreEqual(2, seen.Count) ' the InputBox, then the message
        StringAssert.StartsWith("Reactions", seen.Last())
        ' The reactions container still holds exactly its three sets, Rx1 to Rx3.
        Assert.AreEqual(3, blk.Parent.StructureContainers(0).structures.Count)
    End Sub

    <Test>
    Public Sub EscapeKeepsTheStoredActivityAndSphericalIsStoredHorizontal()
        Tab(5)
        EditCell("UltraGrid_Reaction", 1, 1, "9", Keys.Escape)
        ' Escape keeps R1's stored activity of 1 and redisplays it.
        Assert.AreEqual({1.0, "1"}, {blk.IRxnCfgModel(1).RxnAct("R1").value, Cell("UltraGrid_Reaction", 1, 1)})
        Pick("cboVesTyp", "Spherical")
        ' Spherical is stored as Horizontal, zeroes and disables the length, and relabels it
        ' "Height:".
        Assert.AreEqual({"Horizontal", 0.0, "0", "False", "Height:"}, {blk.VsType.value, blk.l.Value("m"), F("txtlength").Text.Trim, F("txtlength").Enabled.ToString, F("lbllength").Text})
    End Sub
End Class

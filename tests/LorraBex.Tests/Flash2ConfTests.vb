''' <summary>Flash2Conf opened on a flash vessel block, as the host opens it: one test per job of
''' the form, then the rules and error paths they rest on.</summary>
<TestFixture>
Public Class Flash2ConfTests
    Inherits FormTests

    ''' <summary>
    ''' Opens the flash form by its ProgId on the block read from flash2.blk.
    ''' </summary>
    Public Sub New()
        MyBase.New("LorraBex38_0.Flash2Conf", "flash2.blk")
    End Sub

    ''' <summary>
    ''' Setting CheckState raises the box's change events at once when the state differs;
    ''' TestHost.Pump runs before the caller asserts.
    ''' </summary>
    Private Sub Check(ByVal box As String, ByVal value As Boolean)
        F(box).CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
        TestHost.Pump()
    End Sub

    ''' <summary>
    ''' Picks the page whose trimmed caption equals the name given; First throws when no listed page
    ''' has that caption.
    ''' </summary>
    Private Sub ShowTab(ByVal tab As String, ByVal page As String)
        Dim t As TabControl = F(tab)
        t.SelectedTab = t.TabPages.Cast(Of TabPage).First(Function(p) p.Text.Trim() = page)
        TestHost.Pump()
    End Sub

    <Test>
    Public Sub OpeningFillsTheFormFromTheBlock()
        Assert.AreEqual("Flash2 Configure : F1", win.Text)
        Assert.AreEqual({"Vapor-Only", "Liquid-Only", "Vapor-Liquid", "Vapor-Liquid-Liquid"}, Items("cboValidPhase"))
        Assert.AreEqual({"Comps1", "Vertical", "Elliptical", "Constant", "Homogeneous", "Vapor", "HeatTransferVarTemp", "Internals & Wall", "None"},
                        {F("cboComponent").Text, F("cboVesTyp").Text, F("cboHeadTyp").Text, F("cboCatalyst").Text, F("cbodiseng").Text,
                         F("cboStream").Text, F("cboEqpOpt").Text, F("QcalCombo").Text, F("cboInert").Text})
        ' The block holds temperatures in base kelvin, so 80 °C is stored as 353.15 and shown back
        ' as 80.0 in the C unit; lengths and pressures print with one decimal.
        Assert.AreEqual({"4.0", "m", "1.5", "2.0", "bar", "80.0", "C", "600.0", "2"},
                        {F("txtlength").Text, F("cbolenguom").Text, F("txtdiam").Text, F("txtpress").Text, F("cbopressuom").Text,
                         F("txttemp").Text, F("cbotempuom").Text, F("txtulwall").Text, F("txtusrids").Text})
        Assert.AreEqual({True, False, True, True, False}, {F("chkLiqHead").Checked, F("ChkDisengSwt").Checked, F("ChkFireCalcs").Checked,
                                                        F("chkenvht").Checked, F("Chkpspec").Checked})
        ' The pressure and temperature boxes start closed, matching the unchecked pressure spec
        ' box.
        Assert.AreEqual({False, False}, {F("txtpress").Enabled, F("txttemp").Enabled})
        ' Tabs joins the shown captions: Disengagement is absent while its switch is off, and Fire
        ' is present while fire calculations are on.
        Assert.AreEqual("Vessel,Catalyst,Heat Transfer,Holdups,Reactions,Fire", Tabs("SSTabrcstrconfig"))
        Assert.AreEqual({"Cracking"}, Items("List1"))
        Assert.AreEqual({"Esterification", "Hydration"}, Items("List2"))
        Assert.AreEqual("Esterification", F("CboRxn").Text)
        ' Cell takes a row, then a column. Row 0 holds reaction names and row 1 their activities,
        ' so R1 has activity 1 and R3 has 0.25 in the set chosen in CboRxn.
        Assert.AreEqual({"R1", "1", "R3", "0.25"}, {Cell("UltraGrid_Reaction", 0, 1), Cell("UltraGrid_Reaction", 1, 1),
                                                    Cell("UltraGrid_Reaction", 0, 3), Cell("UltraGrid_Reaction", 1, 3)})
        ' z(Water), z(Ethanol) and m are Initial: mole fractions of the whole content and its moles.
        Assert.AreEqual({"Mole", "Fraction", "Total"}, {F("_cboinitbasis_0").Text, F("_cboinitbasis_1").Text, F("_cboinitbasis_2").Text})
        ' Rows are components and column 1 holds their fractions, printed with five decimals; row
        ' 2 is Nitrogen.
        Assert.AreEqual({"Water", "0.50000", "Nitrogen", "0.20000"}, {Cell("UltraGrid1", 0, 0), Cell("UltraGrid1", 0, 1), Cell("UltraGrid1", 2, 0), Cell("UltraGrid1", 2, 1)})
        ' degrees is SpecsNeeded less the variables marked Initial or Fixed. So 0 means the file's
        ' specs meet the need exactly, which the label shows as OK.
        Assert.AreEqual({"OK", 0}, {F("lblDOF").Text, blk.Application.Simulation.degrees})

        ' Loaded on a vapor fraction basis without totals, the first list offers fractions only.
        Check("chktmoles", False)
        Pick("_cboinitbasis_2", "Vapor")
        Reload()
        Assert.AreEqual({"Fraction"}, Items("_cboinitbasis_1"))
        ' A Fixed pressure opens shown as such.
        Reopen(Function(t) t.Replace("p = 2 bar spec=Free", "p = 2 bar spec=Fixed"))
        ' A Fixed pressure gets its own label and an open box, unlike the closed Free one at first
        ' opening.
        Assert.AreEqual({"Fixed value:", True}, {F("lblpress").Text, F("txtpress").Enabled})
    End Sub

    <Test>
    Public Sub ComponentListAndPhasesAreStoredAndFieldsFollow()
        Pick("cboComponent", "Comps2")
        ' Comps2 holds four components, the last Acetone. The inert combo lists them after None,
        ' so its choices follow the chosen list.
        Assert.AreEqual("Comps2", blk.componentlist.value)
        Assert.AreEqual(4, F("UltraGrid1").Rows.Count)
        Assert.AreEqual("Acetone", Cell("UltraGrid1", 3, 0))
        Assert.AreEqual({"None", "Water", "Ethanol", "Methanol", "Acetone"}, Items("cboInert"))

        Pick("cboValidPhase", "Liquid-Only")
        Assert.AreEqual("Liquid-Only", blk.ValidPhases.value)
        ' Liquid-Only opens the vent temperature and the top liquid UA; Vapor-Only then closes
        ' both, and the bottom cooling UA with them.
        Assert.AreEqual({True, True}, {F("txtTvent").Enabled, F("txtL_UA_Top").Enabled})
        Pick("cboValidPhase", "Vapor-Only")
        Assert.AreEqual({False, False, False}, {F("txtTvent").Enabled, F("txtL_UA_Top").Enabled, F("txtL_UACool_Bot").Enabled})

        ' Beta applies to a user flow type where two liquids may leave.
        Pick("cboFlowType", "User-specified")
        ' With the Vapor-Only phases left from above, beta stays closed even for a user flow type.
        Assert.IsFalse(F("txtFTbeta").Enabled)
        Pick("cboValidPhase", "Vapor-Liquid-Liquid")
        Assert.IsTrue(F("txtFTbeta").Enabled)
        ' The total basis combo grows to five choices once two liquid phases are allowed.
        Assert.AreEqual(5, F("_cboinitbasis_2").Items.Count)
    End Sub

    <Test>
    Public Sub VesselGeometryIsStored()
        Pick("cboVesTyp", "Horizontal")
        Assert.AreEqual("Horizontal", blk.Orientation.value)
        Assert.AreEqual("Length:", F("lbllength").Text)
        Pick("cboVesTyp", "Spherical")
        ' Spherical leaves the stored orientation at Horizontal and zeroes the stored length,
        ' whose box is then closed.
        Assert.AreEqual({"Horizontal", 0.0}, {blk.Orientation.value, blk.L_Tank.value})
        Assert.IsFalse(F("txtlength").Enabled)
        Pick("cboVesTyp", "Vertical")
        ' Back at Vertical, the label reads Height again. A typed 5.5 is stored unchanged, metres
        ' being the base unit.
        Assert.AreEqual("Height:", F("lbllength").Text)
        TestHost.Type(F("txtlength"), "5.5")
        Assert.AreEqual(5.5, blk.L_Tank.Value("m"))

        Pick("cbodiamuom", "ft")
        ' 1.5 m in feet is 1.5 / 0.3048 = 4.92125984, printed to seven decimals; typing 3 then
        ' stores 3 × 0.3048 = 0.9144 m.
        Assert.AreEqual("4.9212598", F("txtdiam").Text)
        TestHost.Type(F("txtdiam"), "3")
        Assert.AreEqual(0.9144, blk.D_Tank.Value("m"), 0.000001)

        Pick("cboHeadTyp", "Flat")
        Assert.AreEqual("Flat", blk.HeadType.value)
        Check("chkLiqHead", False)
        Assert.AreEqual("No", blk.LiquidHead.value)
    End Sub

    <Test>
    Public Sub AdvancedSwitchesShowTheirTabs()
        Check("ChkDisengSwt", True)
        Assert.AreEqual("Yes", blk.disengswt.value)
        Check("ChkFireCalcs", False)
        Assert.AreEqual("No", blk.fireswt.value)
        ' Disengagement appears after Catalyst and Fire goes, so the tab list follows the two
        ' switches.
        Assert.AreEqual("Vessel,Catalyst,Disengagement,Heat Transfer,Holdups,Reactions", Tabs("SSTabrcstrconfig"))
        Check("ChkDisengSwt", False)
        Check("ChkFireCalcs", True)
        Assert.AreEqual("Vessel,Catalyst,Heat Transfer,Holdups,Reactions,Fire", Tabs("SSTabrcstrconfig"))
    End Sub

    <Test>
    Public Sub CatalystSettingsAreStored()
        ' The catalyst dimension frame stays closed until the catalyst box is checked.
        Assert.IsFalse(F("Frmcatdim").Enabled)
        Check("chkcat", True)
        Assert.IsTrue(F("Frmcatdim").Enabled)
        ' The first rate constant opens only for a time-dependent catalyst.
        Assert.IsFalse(F("txtconstk1").Enabled)
        Pick("cboCatalyst", "Time-dependant")
        Assert.AreEqual("Time-dependant", blk.Cat_calc.value)
        Assert.IsTrue(F("txtconstk1").Enabled)
        TestHost.Type(F("txtconstk1"), "0.15")
        TestHost.Type(F("txtdeaconst"), "0.02")
        Assert.AreEqual({0.15, 0.02}, {blk.Cat_k1.value, blk.Cat_deact.value})
        ' Unchecking the catalyst resets the deactivation constant to 0.0 and closes the frame
        ' again.
        Check("chkcat", False)
        Assert.AreEqual({0.0, False}, {blk.Cat_deact.value, F("Frmcatdim").Enabled})

        Pick("cboDensUOM", "g/cm3")
        ' 1200 kg/m3 in g/cm3 is 1.2; typing 1.5 stores 1.5 × 1000 = 1500 kg/m3.
        Assert.AreEqual("1.2", F("txtCatDens").Text)
        TestHost.Type(F("txtCatDens"), "1.5")
        Assert.AreEqual(1500, blk.CatDensity.Value("kg/m3"), 0.000001)
        TestHost.Type(F("txtBedVoidage"), "0.35")
        Assert.AreEqual(0.35, blk.BedVoidage.value)
        Check("chkIgnoreCatVol", True)
        Assert.AreEqual("Yes", blk.IgnoreCatVol.value)
    End Sub

    <Test>
    Public Sub DisengagementSwellingAndOutletFlowAreStored()
        Pick("cbodiseng", "Bubbly")
        Pick("cbocoup", "Ideal")
        Pick("cboswell", "Churn-Turbulent")
        TestHost.Type(F("txtC0"), "1.2")
        Assert.AreEqual({"Bubbly", "Ideal", "Churn-Turbulent", 1.2}, {blk.disengagement.value, blk.coupling_calc.value, blk.alpha_calc.value, blk.C0.value})

        ' Before any change, the vapor outlet leaves at the top with homogeneous flow.
        Assert.AreEqual({"Top", "Homogeneous"}, {F("txtFlowLoc").Text, F("cboFlowType").Text})
        Pick("cboStream", "Liquid")
        Assert.AreEqual("Liquid", blk.OutStream.value)
        ' Choosing Liquid fills location, type and vapor fraction from the block's Liquid entries:
        ' bottom, liquid-only and 0, with the fraction box closed.
        Assert.AreEqual({"Bottom", "Liquid-only", "0"}, {F("txtFlowLoc").Text, F("cboFlowType").Text, F("txtFTvf").Text})
        Assert.IsFalse(F("txtFTvf").Enabled)
        Pick("cboFlowType", "User-specified")
        ' FlowType and FlowVF are indexed by stream name, so the edit lands on the Liquid entry
        ' while the Vapor entry keeps Homogeneous.
        Assert.AreEqual("User-specified", blk.FlowType("Liquid").value)
        Assert.IsTrue(F("txtFTvf").Enabled)
        TestHost.Type(F("txtFTvf"), "0.2")
        Assert.AreEqual(0.2, blk.FlowVF("Liquid").value)
        Assert.AreEqual("Homogeneous", blk.FlowType("Vapor").value)
    End Sub

    <Test>
    Public Sub HeatingAndCoolingOptionsEnableTheirFields()
        ' WinForms reports Visible as false for controls on a page not shown, so the page is
        ' brought up before any Visible check.
        ShowTab("SSTabrcstrconfig", "Heat Transfer")
        ' As loaded, while the tab was hidden: UA for Constant Temperature, the inlet temperature.
        Assert.AreEqual({True, True}, {F("txtUA").Visible, F("txtTmedin").Visible})
        Pick("cbohtopt", "Specified Duty")
        Assert.AreEqual("Specified Duty", blk.heatopt.value)
        Assert.AreEqual({True, False, False}, {F("txtQr").Visible, F("txtUA").Visible, F("txtTmed").Enabled})
        TestHost.Type(F("txtQr"), "75")
        ' 75 kW is stored in base watts: 75 × 1000 = 75000.
        Assert.AreEqual(75000, blk.qr.Value("W"), 0.000001)
        ' The process temperature box stores T in its own unit; letters are refused.
        Pick("cbohtopt", "Specified Temperature")
        Pick("cboProcessTempuom", "K")
        TestHost.Type(F("txtProcessTemp"), "37x0")
        ' The letter is dropped, leaving 370 in kelvin, which is stored as is because kelvin is
        ' the base unit.
        Assert.AreEqual({True, 370.0}, {F("txtProcessTemp").Visible, blk.T.Value("K")})

        ' LMTD shows the medium outlet temperature in the medium temperature box.
        Pick("cbohtopt", "LMTD")
        Assert.AreEqual({True, True, True, False}, {F("txtUA").Visible, F("txtTmedin").Enabled, F("txtheatcp").Enabled, F("txtMassMed").Enabled})
        ' LMTD shows the medium outlet, 120 °C, in the medium box. Typing 110 stores T_med_out and
        ' leaves the inlet T_med at 150 °C.
        Assert.AreEqual("120.0", F("txtTmed").Text)
        TestHost.Type(F("txtTmed"), "110")
        Assert.AreEqual(110, blk.T_med_out.Value("C"), 0.000001)
        Assert.AreEqual(150, blk.T_med.Value("C"), 0.000001)
        Pick("cboTmeduom", "K")
        ' 110 °C in kelvin is 110 + 273.15 = 383.15.
        Assert.AreEqual("383.15", F("txtTmed").Text)
        Pick("cboUAuom", "W/K")
        ' UA is held in base W/K, so in W/K it prints its stored 2000.
        Assert.AreEqual("2000.0", F("txtUA").Text)

        ShowTab("tabHeating", "Cooling")
        ' The Cooling page starts with the duty and temperature rows shown and the top cooling UA
        ' closed.
        Assert.AreEqual({True, True, False}, {F("QcoolRoomTextBox").Visible, F("txtTcool").Visible, F("txtL_UACool_Top").Enabled})
        Pick("cbocoolopt", "LMTD")
        Assert.AreEqual("LMTD", blk.coolopt.value)
        Assert.AreEqual({False, True, True, False}, {F("QcoolRoomTextBox").Visible, F("FmcoolTextBox").Visible, F("CpcoolTextBox").Enabled, F("txtTcool").Visible})
        Pick("cbouacooluom", "W/K")
        ' The cooling UA in W/K shows its stored base value, 1500.
        Assert.AreEqual("1500.0", F("txtuacool").Text)
        TestHost.Type(F("txttcool_in"), "15")
        Assert.AreEqual(15, blk.Tcool_in.Value("C"), 0.000001)
        Pick("cboTventuom", "K")
        ' The vent temperature of 278.15 K is 5 °C as held in the block.
        Assert.AreEqual("278.15", F("txtTvent").Text)
    End Sub

    <Test>
    Public Sub EquipmentAndInternalsAreStored()
        ' The Internals page is listed only while equipment heat transfer is on; NoHeatTransfer
        ' removes it and closes the wall mass box.
        Assert.AreEqual("Heating,Cooling,Equipment,Internals", Tabs("tabHeating"))
        Pick("cboEqpOpt", "NoHeatTransfer")
        Assert.AreEqual("NoHeatTransfer", blk.EqHeatOpt.value)
        Assert.AreEqual("Heating,Cooling,Equipment", Tabs("tabHeating"))
        Assert.IsFalse(F("MwallTextBox").Enabled)
        Pick("cboEqpOpt", "HeatTransferVarTemp")
        Assert.AreEqual("Heating,Cooling,Equipment,Internals", Tabs("tabHeating"))
        Pick("QcalCombo", "Internals Only")
        Assert.AreEqual("Internals Only", blk.IntHtOpt.value)
        ' Internals Only closes the wet-wall option and the wall U.
        Assert.AreEqual({False, False}, {F("WetPointCheckBox").Enabled, F("txtuwall").Enabled})
        Pick("QcalCombo", "Internals & Wall")

        Check("chkenvht", False)
        Assert.AreEqual("No", blk.EnvHtTrans.value)
        ' Environment heat transfer off closes the ambient U but leaves the wall area open. The
        ' next assert compares the rectangles of the two rows, which must not overlap.
        Assert.AreEqual({False, True}, {F("txtuamb").Enabled, F("txtawall").Enabled})
        ' The area row has its own place, not the ambient U row's.
        Assert.AreEqual({False, False}, {F("txtawall").Bounds.IntersectsWith(F("txtuamb").Bounds), F("lblawall").Bounds.IntersectsWith(F("lbluamb").Bounds)})

        ' Checking the wet-wall option stores Yes and swaps the open wall U box: the liquid one
        ' opens and the general one closes.
        Click(F("WetPointCheckBox"))
        Assert.AreEqual("Yes", blk.WallWetHtc.value)
        Assert.AreEqual({True, False}, {F("txtulwall").Enabled, F("txtuwall").Enabled})
        TestHost.Type(F("txtulwall"), "650")
        ' 650 is stored in the base W/m2/K, so in kW/m2/K it shows 650 / 1000 = 0.65.
        Assert.AreEqual(650, blk.ul_wall.value)
        Pick("cboulwalluom", "kW/m2/K")
        Assert.AreEqual("0.65", F("txtulwall").Text)
        TestHost.Type(F("txtmint"), "350")
        Assert.AreEqual(350, blk.M_int.value)
    End Sub

    <Test>
    Public Sub InitialConditionsSetTheSpecs()
        ' With total moles unchecked, the mass box closes. Checking the pressure spec makes p
        ' Initial while energy E stays Free.
        Check("chktmoles", False)
        Assert.IsFalse(F("Chktmass").Enabled)
        Check("Chkpspec", True)
        Assert.AreEqual({"Initial", "Free"}, {blk.p.spec, blk.E.spec})
        ' Choosing the pad again runs the temperature box's handler: energy stays free.
        Pick("cboInert", "Nitrogen")
        Pick("cboInert", "None")
        Assert.AreEqual({"Initial", "Free"}, {blk.p.spec, blk.E.spec})
        ' After the pad choice, the pressure, total mass and total moles boxes are all open.
        Assert.AreEqual({True, True, True}, {F("txtpress").Enabled, F("Chktmass").Enabled, F("chktmoles").Enabled})
        TestHost.Type(F("txtpress"), "3")
        ' 3 typed in the shown bar unit is stored as 300000 Pa and read back as 3 bar.
        Assert.AreEqual(3, blk.p.Value("bar"), 0.000001)

        ' A total moles spec takes the place of the largest fraction; the block's specs then
        ' offer only the fraction basis.
        Check("chktmoles", True)
        ' Water, the largest fraction at 0.5, gives up its Initial spec to the total moles m;
        ' Ethanol keeps Initial.
        Assert.AreEqual({"Initial", "Free", "Initial"}, {blk.m.spec, blk.z("Water").spec, blk.z("Ethanol").spec})
        Assert.IsFalse(F("Chktmass").Enabled)
        ' Reading the block back, the form finds total moles still checked and offers only
        ' Fraction in the middle basis.
        Reload()
        Assert.AreEqual({"Fraction"}, Items("_cboinitbasis_1"))
        Assert.IsTrue(F("chktmoles").Checked)
        ' Fixing the length adds a spec. Unchecking total moles then frees m and makes the Water
        ' amount mc Initial instead, and the label reads Overspecified.
        blk.L_Tank.spec = "Fixed"
        Check("chktmoles", False)
        Assert.AreEqual({"Free", "Initial", "Overspecified"}, {blk.m.spec, blk.mc("Water").spec, F("lblDOF").Text})

        ' Without a pad component, pressure and temperature exclude each other.
        Check("Chktspec", True)
        ' Checking the temperature spec unchecks pressure and moves the spec from p to T.
        Assert.AreEqual({False, "Initial", "Free"}, {F("Chkpspec").Checked, blk.T.spec, blk.p.spec})
        Pick("cboInert", "Nitrogen")
        Assert.AreEqual("Nitrogen", blk.inert.value)
        ' The pad component's fraction is Free, so Nitrogen is not counted among the Initial
        ' fractions.
        Assert.AreEqual("Free", blk.z("Nitrogen").spec)

        ' A Fixed pressure stays checked beside the temperature; the degrees label follows.
        blk.p.spec = "Fixed"
        Check("Chkpspec", True)
        ' A Fixed spec is kept and labelled as Fixed rather than made Initial; adding the total
        ' mass then overspecifies.
        Assert.AreEqual({"Fixed value:", "Fixed"}, {F("lblpress").Text, blk.p.spec})
        Check("Chktmass", True)
        Assert.AreEqual({"Initial", "Overspecified"}, {blk.Mm.spec, F("lblDOF").Text})
    End Sub

    <Test>
    Public Sub CompositionGridShowsStoresAndNormalises()
        ShowTab("SSTabrcstrconfig", "Holdups")
        Check("chktmoles", False)
        Reload()
        ' With total moles off and the form reloaded, the third basis combo offers only Total, and
        ' amounts show in kmol.
        Assert.AreEqual({"Total"}, Items("_cboinitbasis_2"))
        Assert.AreEqual({"10.000", "kmol"}, {Cell("UltraGrid1", 0, 1), F("cbocompuom").Text})
        ' Normalise stays closed while amounts, not fractions, are shown.
        Assert.IsFalse(F("cmdNormalize").Enabled)
        Check("Chkpspec", True)
        Assert.IsFalse(F("Chktmass").Enabled)
        Pick("cbocompuom", "mol")
        ' 10 kmol in mol is 10 / 0.001 = 10000. Editing 500 mol then stores 500 × 0.001 = 0.5
        ' kmol.
        Assert.AreEqual("10000.000", Cell("UltraGrid1", 0, 1))
        EditCell("UltraGrid1", 1, 1, "500", Keys.Enter)
        Assert.AreEqual(0.5, blk.mc("Ethanol").Value("kmol"), 0.000001)
        Pick("cbocompuom", "kmol")
        Pick("_cboinitbasis_0", "Mass")
        Assert.AreEqual({"180.000", "kg"}, {Cell("UltraGrid1", 0, 1), F("cbocompuom").Text})
        Pick("_cboinitbasis_0", "Mole")

        EditCell("UltraGrid1", 1, 1, "7.5", Keys.Enter)
        ' Back on the mole basis in kmol, 7.5 is stored as it stands, kmol being the base unit,
        ' and printed to three decimals.
        Assert.AreEqual(7.5, blk.mc("Ethanol").value)
        Assert.AreEqual("7.500", Cell("UltraGrid1", 1, 1))

        ' A non-number opens one message box, which CloseModals dismisses and counts. The Escape
        ' edit after it is cancelled, so the stored 7.5 stays.
        Assert.AreEqual(1, TestHost.CloseModals(Sub() EditCell("UltraGrid1", 1, 1, "abc", Keys.Enter)).Count)
        EditCell("UltraGrid1", 1, 1, "99", Keys.Escape)
        Assert.AreEqual(7.5, blk.mc("Ethanol").value)
        Assert.AreEqual("7.500", Cell("UltraGrid1", 1, 1))
        EditCell("UltraGrid1", 1, 1, "8", Keys.Enter)
        ' A valid entry after the refused ones still stores.
        Assert.AreEqual(8, blk.mc("Ethanol").value)

        Pick("_cboinitbasis_1", "Fraction")
        blk.z("Water").value = 1.0
        CType(F("cmdNormalize"), Button).PerformClick()
        ' The fractions 1.0, 0.3 and 0.2 sum to 1.5, so each is divided by 1.5; Water becomes
        ' 0.66667 to five decimals.
        Assert.AreEqual({1 / 1.5, 0.3 / 1.5, 0.2 / 1.5}, {blk.z("Water").value, blk.z("Ethanol").value, blk.z("Nitrogen").value})
        Assert.AreEqual("0.66667", Cell("UltraGrid1", 0, 1))

        ' With % shown, an edited cell is stored in % and Normalise rescales the fractions.
        Reopen(Function(t) t.Replace("z(Water) = 0.5", "z(Water) = 0.5 frac"))
        ShowTab("SSTabrcstrconfig", "Holdups")
        ' The reopened file gives z(Water) the frac unit, so its unit list holds %. A variable
        ' loaded without a unit has only its own empty unit to choose.
        Pick("cbocompuom", "%")
        ' 100 % is stored as 1.0 frac. Normalising with 0.3 and 0.2 gives 1 / 1.5, shown as
        ' 66.66667 %.
        EditCell("UltraGrid1", 0, 1, "100", Keys.Enter)
        CType(F("cmdNormalize"), Button).PerformClick()
        Assert.AreEqual({1 / 1.5, "66.66667"}, {blk.z("Water").Value("frac"), Cell("UltraGrid1", 0, 1)})

        ' A case with no composition yet: a total takes the first component's place, and
        ' Normalise leaves the zeros.
        Reopen(AddressOf NoComposition)
        ShowTab("SSTabrcstrconfig", "Holdups")
        Check("chktmoles", False)
        Check("chktmoles", True)
        ' With all fractions zero, the first component, Water, gives its Initial spec to m.
        Assert.AreEqual({"Initial", "Free", "Initial"}, {blk.m.spec, blk.z("Water").spec, blk.z("Ethanol").spec})
        CType(F("cmdNormalize"), Button).PerformClick()
        ' Normalise leaves all-zero fractions at zero rather than dividing by their zero sum.
        Assert.AreEqual({0.0, 0.0, 0.0}, {blk.z("Water").value, blk.z("Ethanol").value, blk.z("Nitrogen").value})
    End Sub

    <Test>
    Public Sub ReactionSetsAreChosenCreatedAndEdited()
        ShowTab("SSTabrcstrconfig", "Reactions")
        Check("RcStrSwitchCheck", True)
        Assert.AreEqual("Yes", blk.disablereacs.value)
        TestHost.Type(F("txtusrids"), "0")
        ' Zero user reactions stores 0 and closes the edit button. Three opens it, and its click
        ' shows one dialog, which CloseModals dismisses.
        Assert.AreEqual({0, False}, {blk.nurid.value, F("cmdEditUReactions").Enabled})
        TestHost.Type(F("txtusrids"), "3")
        Dim dialogs = TestHost.CloseModals(Sub() CType(F("cmdEditUReactions"), Button).PerformClick())
        Assert.AreEqual(1, dialogs.Count)

        F("List1").SelectedIndex = 0
        CType(F("cmdSel"), Button).PerformClick()
        ' List1 held only Cracking, so selecting it appends it as the third configured set, raises
        ' NRxnCfg to 3, and leaves the select button closed with List1 empty.
        Assert.AreEqual({3, "Reactions.Cracking"}, {blk.NRxnCfg.value, blk.iRxnCfg(3).value})
        Assert.IsFalse(F("cmdSel").Enabled)
        F("List2").SelectedIndex = 0
        CType(F("cmdUnsel"), Button).PerformClick()
        ' Removing the first selected set, Esterification, shifts Hydration to slot 1 and Cracking
        ' to slot 2, and CboRxn moves to the new first set.
        Assert.AreEqual({2, "Reactions.Hydration", "Reactions.Cracking"}, {blk.NRxnCfg.value, blk.iRxnCfg(1).value, blk.iRxnCfg(2).value})
        ' IRxnCfgModel(i) is resolved through the name held in iRxnCfg(i), so activities follow
        ' the set's name after the shift.
        Assert.AreEqual("Hydration", F("CboRxn").Text)
        ' Each set keeps its own activities, whatever its place in the list.
        Assert.AreEqual({"R1", "0.8"}, {Cell("UltraGrid_Reaction", 0, 1), Cell("UltraGrid_Reaction", 1, 1)})
        F("CboRxn").SelectedIndex = F("CboRxn").FindStringExact("Cracking")
        Assert.AreEqual({"R4", "0.6", "R5"}, {Cell("UltraGrid_Reaction", 0, 1), Cell("UltraGrid_Reaction", 1, 1), Cell("UltraGrid_Reaction", 0, 2)})
        EditCell("UltraGrid_Reaction", 1, 2, "0.7", Keys.Enter)
        ' Resolve strips quotes and blanks from the path, so RxnAct("R5") reaches the stored
        ' RxnAct(R5) of Cracking.
        Assert.AreEqual(0.7, blk.Resolve("Reactions.Cracking.RxnAct(""R5"")").value)

        F("List2").SelectedIndex = 1
        CType(F("cmdEditRxn"), Button).PerformClick()
        ' Editing a set asks the host to open that set's Configure view, which the stub records.
        Assert.AreEqual("Reactions.Cracking.Configure", blk.Application.activedocument.LastFormView)

        ' The name box, answered with Oxidation2, is the only dialog. The new set becomes an
        ' ARTRxnCfg structure in the Reactions container, and its Configure view is opened.
        Dim boxes = TestHost.CloseModals(Sub() CType(F("NewReactionButton"), Button).PerformClick(), "Oxidation2")
        Assert.AreEqual(1, boxes.Count)
        Assert.AreEqual("Reactions.Oxidation2.Configure", blk.Application.activedocument.LastFormView)
        Assert.Contains("Oxidation2", Items("List1"))
        Assert.AreEqual("ARTRxnCfg", blk.Parent.resolve("Reactions.Oxidation2").TypeName)
        ' The new set has no activities yet: selected and chosen, its activity row is empty.
        F("List1").SelectedIndex = F("List1").FindStringExact("Oxidation2")
        CType(F("cmdSel"), Button).PerformClick()
        F("CboRxn").SelectedIndex = F("CboRxn").FindStringExact("Oxidation2")
        ' The flowsheet holds the new set but the file gives it no RxnAct entries, so its activity
        ' row has no value.
        Assert.AreEqual({"Reactions.Oxidation2", Nothing}, {blk.iRxnCfg(3).value, Cell("UltraGrid_Reaction", 1, 1)})
        F("List2").SelectedIndex = 2
        CType(F("cmdUnsel"), Button).PerformClick()
        ' Removing the third selected set, Oxidation2, brings the count back to 2.
        Assert.AreEqual(2, blk.NRxnCfg.value)
    End Sub

    <Test>
    Public Sub ReactionActivityIsStored()
        ShowTab("SSTabrcstrconfig", "Reactions")
        EditCell("UltraGrid_Reaction", 1, 2, "0.75", Keys.Enter)
        ' Set 1 is Esterification, and column 2 is R2. The Escape edit after it keeps 0.75 in both
        ' block and cell.
        Assert.AreEqual(0.75, blk.IRxnCfgModel(1).RxnAct("R2").value)
        EditCell("UltraGrid_Reaction", 1, 2, "0.1", Keys.Escape)
        Assert.AreEqual(0.75, blk.IRxnCfgModel(1).RxnAct("R2").value)
        Assert.AreEqual("0.75", Cell("UltraGrid_Reaction", 1, 2))
        ' The configuration combo chooses the set shown and edited.
        F("CboRxn").SelectedIndex = F("CboRxn").FindStringExact("Hydration")
        ' Choosing Hydration shows its R1 at 0.8; the edit then goes to slot 2, which holds
        ' Hydration.
        Assert.AreEqual("0.8", Cell("UltraGrid_Reaction", 1, 1))
        EditCell("UltraGrid_Reaction", 1, 1, "0.6", Keys.Enter)
        Assert.AreEqual(0.6, blk.IRxnCfgModel(2).RxnAct("R1").value)
        ' A typed text that names no set edits set 1.
        F("CboRxn").Text = "Dealkx"
        EditCell("UltraGrid_Reaction", 1, 1, "0.4", Keys.Enter)
        ' Text matching no item falls back to slot 1, Esterification.
        Assert.AreEqual(0.4, blk.IRxnCfgModel(1).RxnAct("R1").value)
    End Sub

    <Test>
    Public Sub FireTabHoldsFireConfOnTheBlock()
        ShowTab("SSTabrcstrconfig", "Fire")
        Dim fire As Object = F("FireConf1")
        ' The embedded fire form reads the same block: API-521 and 2.5 from flash2.blk, not
        ' NFPA-30 as in fire.blk.
        Assert.AreEqual({"API-521", "2.5"}, {TestHost.Field(fire, "cboFireStd").Text, TestHost.Field(fire, "TxtElev").Text})
        TestHost.Field(fire, "cboFireStd").SelectedIndex = TestHost.Field(fire, "cboFireStd").FindStringExact("API-2000")
        ' A pick in the embedded form stores straight into the shared block.
        Assert.AreEqual("API-2000", blk.Firestandard.value)
    End Sub

    <Test>
    Public Sub HelpInitializeRefreshAndClose()
        ShowTab("SSTabrcstrconfig", "Reactions")
        CType(F("HelpButton"), Button).PerformClick()
        ' With the Reactions tab shown, help is asked for ID 61.
        Assert.AreEqual(61, frm.LastHelpID)

        blk.L_Tank.Value("m") = 6.0
        Click(F("lblrunstat"))
        ' Clicking the run status label refreshes the boxes from the block, picking up the 6.0 m
        ' set behind the form.
        Assert.AreEqual("6.0", F("txtlength").Text)

        ' Initialize applies the checked specs and shows the degrees of freedom.
        Check("Chkpspec", True)
        Check("chktmoles", True)
        blk.m.spec = "Free"
        CType(F("cmdRun"), Button).PerformClick()
        ' Initialize re-applies the checked boxes: m, freed on the block, becomes Initial again,
        ' Water stays Free, and the degrees come out OK.
        Assert.AreEqual({"Initial", "Free", "OK"}, {blk.m.spec, blk.z("Water").spec, F("lblDOF").Text})
        blk.L_Tank.spec = "Fixed"
        CType(F("cmdRun"), Button).PerformClick()
        ' A further Fixed length makes one spec too many.
        Assert.AreEqual("Overspecified", F("lblDOF").Text)

        win.Close()
        win = Nothing
        ' After the window closes, the form no longer holds its component set or its block.
        Assert.IsNull(F("Utils").compset)
        Assert.IsNull(F("Form_User").ControlContext)
    End Sub

    ' ---- rules and error paths the jobs rest on ----

    <Test>
    Public Sub InconsistentSpecsWarnAndHideTheHoldups()
        ' This makes one more Initial fraction than the form accepts; the form notices only when
        ' it reads the block again.
        blk.z("Nitrogen").spec = "Initial"
        ' Loaded again from the block, now with three of three fractions Initial.
        Dim boxes = TestHost.CloseModals(AddressOf Reload)
        ' The single box opened on reload starts with this text, and the Holdups tab is removed.
        StringAssert.StartsWith("Specification change detected", boxes.Single())
        Assert.AreEqual("Vessel,Catalyst,Heat Transfer,Reactions,Fire", Tabs("SSTabrcstrconfig"))
    End Sub

    <Test>
    Public Sub UnitCombosRedisplayOnlyTheirOwnValue()
        ' The pressure unit leaves the process temperature alone; each of T's two boxes keeps its unit.
        Pick("cbopressuom", "kPa")
        ' 2 bar is 200 kPa. The process temperature box keeps 80.0, and T's unit stays C.
        Assert.AreEqual({"200.0", "80.0", "C"}, {F("txtpress").Text, F("txtProcessTemp").Text, blk.T.Units})
        Pick("cbotempuom", "K")
        ' 80 + 273.15 = 353.15 K in the spec box while the process box stays in C; typing 360
        ' there stores 360 K.
        Assert.AreEqual({"353.15", "80.0"}, {F("txttemp").Text, F("txtProcessTemp").Text})
        TestHost.Type(F("txttemp"), "360")
        Assert.AreEqual(360, blk.T.Value("K"), 0.000001)
    End Sub

    <Test>
    Public Sub NewReactionSetNamesAreChecked()
        ShowTab("SSTabrcstrconfig", "Reactions")
        ' The name box, then the message refusing the name.
        Assert.AreEqual(2, TestHost.CloseModals(Sub() CType(F("NewReactionButton"), Button).PerformClick(), "9abc").Count)
        Assert.AreEqual(2, TestHost.CloseModals(Sub() CType(F("NewReactionButton"), Button).PerformClick(), "hydration").Count)
        ' Neither name is added to List1 or opens a form view.
        Assert.AreEqual(1, F("List1").Items.Count)
        Assert.AreEqual("", blk.Application.activedocument.LastFormView)
    End Sub

    <Test>
    Public Sub OutletWithoutPortLeavesTheStreamChoice()
        blk.FlowLoc("Liquid").value = "None"
        Pick("cboStream", "Liquid")
        ' With the liquid outlet located at None, the stream combo stays open and the location
        ' shows None; going back to Vapor shows Top.
        Assert.AreEqual({True, "None"}, {F("cboStream").Enabled, F("txtFlowLoc").Text})
        Pick("cboStream", "Vapor")
        Assert.AreEqual("Top", F("txtFlowLoc").Text)
    End Sub
End Class

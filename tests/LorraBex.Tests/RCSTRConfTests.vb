Imports Simulator

''' <summary>RCSTRConf opened on a reactor block, as the host opens it by its ProgId.</summary>
<TestFixture>
Public Class RCSTRConfTests
    Inherits FormTests

    ''' <summary>
    ''' The ProgId and block file name go to the base class, so every test here starts from the same
    ''' reactor block, R1.
    ''' </summary>
    Public Sub New()
        MyBase.New("LorraBex38_0.RCSTRConf", "rcstr.blk")
    End Sub

    Private Function Enabled(ParamArray names As String()) As Boolean()
        ' Enabled flags come back in argument order, so a single AreEqual against a Boolean array
        ' checks several controls at once.
        Return names.Select(Function(n) CBool(F(n).Enabled)).ToArray()
    End Function

    Private Function Specs(ParamArray names As String()) As String
        ' Each name, including indexed ones such as "z(Water)" or "mc(AceticAcid)", is resolved on
        ' the block, and the specs are joined with spaces in argument order. An assertion
        ' therefore reads like "Initial Free Free".
        Return String.Join(" ", names.Select(Function(n) CStr(blk.Resolve(n).spec)))
    End Function

    Private Function GridValues() As String
        Dim g = F("UltraGrid1")
        ' Each grid row gives "name=value" from column 0 and column 1 as displayed text, so both
        ' the three-decimal formatting and the row order are part of what is compared.
        Return String.Join(" ", Enumerable.Range(0, g.Rows.Count).Select(Function(i) CStr(g.Rows(i).Cells(0).Value) & "=" & CStr(g.Rows(i).Cells(1).Value)))
    End Function

    <Test>
    Public Sub OpeningTitlesFillsAndShowsTheBlock()
        Assert.AreEqual("RCSTR Configure : R1", win.Text)
        ' All instance fields of the form are searched, public or not. Every field typed ComboBox
        ' must have at least one item after opening, and the field name is the failure message.
        For Each fi In frm.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
            If fi.FieldType Is GetType(ComboBox) Then Assert.Greater(fi.GetValue(frm).Items.Count, 0, fi.Name)
        Next
        ' These are the selections the form shows for the block as loaded. Later tests start from
        ' them, for example cooling "None" and outlet "S2" with "Homogeneous" flow.
        Assert.AreEqual({"Reactants", "Vapor-Liquid", "Vertical", "Elliptical", "Specified Duty", "None", "HeatTransferConstTemp", "S2", "Homogeneous"},
                        {F("cboComponent").Text, F("cboValidPhase").Text, F("cboVesTyp").Text, F("cboHeadTyp").Text,
                         F("cbohtopt").Text, F("cbocoolopt").Text, F("cboEqpOpt").Text, F("cboStream").Text, F("cboFlowType").Text})
        ' The starting units matter downstream: "m" makes a typed "5" in txtlength mean 5 m, and
        ' "1" power-law reaction keeps the first reactions button enabled.
        Assert.AreEqual({"4.0", "m", "100.0", "kW", "80.0", "C", "2100.0", "kJ/kg", "1", "Top"},
                        {F("txtlength").Text, F("cbolenguom").Text, F("txtQr").Text, F("cboQruom").Text, F("txttemp").Text,
                         F("cbotempuom").Text, F("txtlamda").Text, F("cbolamdauom").Text, F("txtpowids").Text, F("txtFlowLoc").Text})
        Assert.AreEqual({False, False, False, False, False, False},
                        {F("chkcat").Checked, F("ChkDisengSwt").Checked, F("chkLiqHead").Checked, F("chkRcstrswt").Checked,
                         F("Chkpspec").Checked, F("chkenvht").Checked})
        ' The Catalyst and Disengagement tabs are absent while their checkboxes are clear.
        Assert.AreEqual("Vessel|Heat Transfer|Holdups|Reactions", Tabs("SSTabrcstrconfig", "|"))
        Assert.AreEqual("Heating|Cooling|Equipment", Tabs("tabHeating", "|"))
    End Sub

    <Test>
    Public Sub ComponentListAndPhasesRebuildTheGrid()
        ' The grid opens on mole fractions of the three-component list.
        Assert.AreEqual("Water=0.500 Ethanol=0.375 AceticAcid=0.125", GridValues())
        Pick("cboComponent", "Full")
        Assert.AreEqual("Full", blk.componentlist.value)
        ' "Full" adds a fourth component, EthylAcetate, as the last row.
        Assert.AreEqual(4, F("UltraGrid1").Rows.Count)
        Assert.AreEqual("EthylAcetate", F("UltraGrid1").Rows(3).Cells(0).Value)

        Pick("cboFlowType", "User-specified")
        Pick("cboValidPhase", "Vapor-Liquid-Liquid")
        Assert.AreEqual("Vapor-Liquid-Liquid", blk.ValidPhases.value)
        ' Under Vapor-Liquid-Liquid the third basis box offers 5 choices. Selecting the Holdup
        ' basis later cuts this to 1.
        Assert.AreEqual(5, F("_cboinitbasis_2").Items.Count)
        ' With User-specified flow, beta needs a second liquid phase, while the vent temperature
        ' is only open for Liquid-Only.
        Assert.AreEqual({True, False}, Enabled("txtFTbeta", "txtTvent"))
        Pick("cboValidPhase", "Liquid-Only")
        Assert.AreEqual({False, True}, Enabled("txtFTbeta", "txtTvent"))
    End Sub

    <Test>
    Public Sub VesselGeometryIsStored()
        Pick("cboVesTyp", "Horizontal")
        Assert.AreEqual("Horizontal", blk.VsType.value)
        Assert.AreEqual("Length:", F("lbllength").Text)
        TestHost.Type(F("txtlength"), "5")
        Assert.AreEqual(5.0, blk.l.Value("m"), 0.000001)
        Pick("cbodiamuom", "ft")
        ' The displayed diameter is converted when the unit changes: 4.9212598 ft is 1.5 m at
        ' 0.3048 m per ft.
        Assert.AreEqual("4.9212598", F("txtdiam").Text)
        TestHost.Type(F("txtdiam"), "6")
        Assert.AreEqual(6.0, blk.diam.Value("ft"), 0.000001)
        Pick("cboHeadTyp", "Flat")
        Assert.AreEqual("Flat", blk.HeadType.value)
        F("chkLiqHead").Checked = True
        Assert.AreEqual("Yes", blk.LiquidHead.value)
    End Sub

    <Test>
    Public Sub SphericalVesselIsAHorizontalOneOfNoLength()
        Pick("cboVesTyp", "Spherical")
        ' Spherical has no stored type of its own. It is kept as Horizontal with a zero length,
        ' and the length box is locked and relabelled.
        Assert.AreEqual("Horizontal", blk.VsType.value)
        Assert.AreEqual(0.0, blk.l.value)
        Assert.AreEqual({False, False}, Enabled("txtlength", "cbolenguom"))
        Assert.AreEqual("Height:", F("lbllength").Text)
        Pick("cboVesTyp", "Vertical")
        Assert.IsTrue(F("txtlength").Enabled)
    End Sub

    <Test>
    Public Sub CatalystTabAndConstants()
        F("chkcat").Checked = True
        Assert.AreEqual("Vessel|Catalyst|Heat Transfer|Holdups|Reactions", Tabs("SSTabrcstrconfig", "|"))
        Assert.IsFalse(F("txtconstk1").Enabled)
        Pick("cboCatalyst", "Time-dependant")
        Assert.AreEqual("Time-dependant", blk.Cat_calc.value)
        Assert.AreEqual({True, True, True, True, True}, Enabled("txtconstk1", "txtconstk2", "txtconstk3", "txtconstk4", "txtconstn"))
        TestHost.Type(F("txtconstk3"), "0.7")
        TestHost.Type(F("txtconstn"), "2")
        TestHost.Type(F("txtdeaconst"), "0.05")
        Assert.AreEqual({0.7, 2.0, 0.05}, {blk.Cat_k3.value, blk.Cat_n.value, blk.Cat_deact.value})
        F("chkcat").Checked = False
        Assert.AreEqual("Vessel|Heat Transfer|Holdups|Reactions", Tabs("SSTabrcstrconfig", "|"))
        ' Clearing the catalyst box removes the tab and resets the deactivation constant typed
        ' above to 0.
        Assert.AreEqual(0.0, blk.Cat_deact.value)
    End Sub

    <Test>
    Public Sub DisengagementTabAndMethods()
        F("ChkDisengSwt").Checked = True
        Assert.AreEqual("Yes", blk.disengswt.value)
        Assert.AreEqual("Vessel|Disengagement|Heat Transfer|Holdups|Reactions", Tabs("SSTabrcstrconfig", "|"))
        Pick("cbodiseng", "Bubbly")
        Pick("cbocoup", "Omega")
        Pick("cboswell", "DIERS")
        TestHost.Type(F("txtC0"), "0.9")
        ' Each disengagement method choice is stored as the selected text.
        Assert.AreEqual({"Bubbly", "Omega", "DIERS"}, {blk.disengagement.value, blk.coupling_calc.value, blk.alpha_calc.value})
        Assert.AreEqual(0.9, blk.C0.value, 0.000001)
        F("ChkDisengSwt").Checked = False
        Assert.AreEqual("No", blk.disengswt.value)
        Assert.AreEqual("Vessel|Heat Transfer|Holdups|Reactions", Tabs("SSTabrcstrconfig", "|"))
    End Sub

    <Test>
    Public Sub OutletStreamAndFlowType()
        Assert.AreEqual({False, False}, Enabled("txtFTvf", "txtFTbeta"))
        Pick("cboStream", "S3")
        Assert.AreEqual("S3", blk.OutStream.value)
        ' The flow location follows the chosen outlet: S2 shows Top and S3 shows Bottom.
        Assert.AreEqual("Bottom", F("txtFlowLoc").Text)
        Pick("cboFlowType", "User-specified")
        Assert.AreEqual("User-specified", blk.FlowType("S3").value)
        ' Vapor fraction opens as soon as flow is User-specified. Beta stays off until the phases
        ' include two liquids.
        Assert.AreEqual({True, False}, Enabled("txtFTvf", "txtFTbeta"))
        TestHost.Type(F("txtFTvf"), "0.3")
        Assert.AreEqual(0.3, blk.FlowVF("S3").value, 0.000001)
        Pick("cboValidPhase", "Vapor-Liquid-Liquid")
        Assert.IsTrue(F("txtFTbeta").Enabled)
        TestHost.Type(F("txtFTbeta"), "0.4")
        Assert.AreEqual(0.4, blk.FlowBeta("S3").value, 0.000001)
        ' Flow type is kept per stream, so S3's change leaves S2 Homogeneous.
        Assert.AreEqual("Homogeneous", blk.FlowType("S2").value)
    End Sub

    <Test>
    Public Sub HeatingOptionFieldsAndUnits()
        ' The heat transfer tab is selected first because controls on an unselected tab page
        ' report Visible as False, which would break the Visible assertions.
        F("SSTabrcstrconfig").SelectedTab = F("_SSTabrcstrconfig_TabPage3")
        TestHost.Pump()
        Assert.AreEqual({True, False, False}, Enabled("txtQr", "txtUA", "txtflm"))
        Assert.AreEqual({True, False}, {F("txtQr").Visible, F("txtUA").Visible})
        Pick("cbohtopt", "LMTD")
        Assert.AreEqual("LMTD", blk.heatopt.value)
        ' LMTD locks the duty and medium temperature and opens UA, medium flow, heat capacity and
        ' inlet temperature. Latent heat stays locked.
        Assert.AreEqual({False, False, True, True, True, True, False}, Enabled("txtQr", "txtTmed", "txtUA", "txtflm", "txtheatcp", "txtTmedin", "txtlamda"))
        Assert.AreEqual({False, True, True, False}, {F("txtQr").Visible, F("txtUA").Visible, F("txtheatcp").Visible, F("txtlamda").Visible})
        TestHost.Type(F("txtflm"), "500")
        Assert.AreEqual(500.0, blk.fl_med.Value("kg/h"), 0.000001)
        Pick("cboTmedinuom", "K")
        ' Converting the medium inlet temperature, 433.15 K is 160 C.
        Assert.AreEqual("433.15", F("txtTmedin").Text)
        TestHost.Type(F("txtTmedin"), "450")
        Assert.AreEqual(450.0, blk.Tmed_in.Value("K"), 0.000001)
        Pick("cboUAuom", "W/K")
        ' UA is 5.0 kW/K, shown as 5000.0 W/K.
        Assert.AreEqual("5000.0", F("txtUA").Text)
        Pick("cbohtopt", "Condensing")
        ' Condensing swaps heat capacity for latent heat and locks the medium flow again.
        Assert.AreEqual({True, True, False}, Enabled("txtTmed", "txtlamda", "txtflm"))
        Assert.AreEqual({True, False}, {F("txtlamda").Visible, F("txtheatcp").Visible})
        TestHost.Type(F("txtlamda"), "2000")
        Assert.AreEqual(2000.0, blk.lambdaheat.Value("kJ/kg"), 0.000001)
    End Sub

    <Test>
    Public Sub CoolingOptionFieldsAndVentTemperature()
        ' All three cooling fields are locked while cooling is "None".
        Assert.AreEqual({False, False, False}, Enabled("txtQcoolr", "txtTcool", "txtfmcool"))
        F("SSTabrcstrconfig").SelectedTab = F("_SSTabrcstrconfig_TabPage3")
        ' The Cooling sub-tab must be showing for the Visible checks below.
        F("tabHeating").SelectedTab = F("_tabHeating_TabPage1")
        TestHost.Pump()
        Pick("cbocoolopt", "Constant Temperature")
        Assert.AreEqual("Constant Temperature", blk.coolopt.value)
        Assert.AreEqual({False, True, True, False}, Enabled("txtQcoolr", "txtTcool", "txtuacool", "txtfmcool"))
        Assert.AreEqual({False, True, True, False}, {F("txtQcoolr").Visible, F("txtTcool").Visible, F("txtuacool").Visible, F("txtfmcool").Visible})
        Pick("cbotcooluom", "K")
        ' A cooling temperature of 20 C is shown as 293.15 K.
        Assert.AreEqual("293.15", F("txtTcool").Text)
        TestHost.Type(F("txtTcool"), "300")
        Assert.AreEqual(300.0, blk.Tcool.Value("K"), 0.000001)
        Pick("cbouacooluom", "W/K")
        Assert.AreEqual("4000.0", F("txtuacool").Text)
        Pick("cboValidPhase", "Liquid-Only")
        Assert.IsTrue(F("txtTvent").Enabled)
        TestHost.Type(F("txtTvent"), "10")
        ' The vent temperature unit starts as C, so the typed 10 is stored as 10 C. Switching to K
        ' then shows 283.15.
        Assert.AreEqual(10.0, blk.tvent.Value("C"), 0.000001)
        Pick("cboTventuom", "K")
        Assert.AreEqual("283.15", F("txtTvent").Text)
    End Sub

    <Test>
    Public Sub EquipmentHeatTransferAndInternals()
        Pick("cboEqpOpt", "HeatTransferVarTemp")
        Assert.AreEqual("HeatTransferVarTemp", blk.EqHeatOpt.value)
        ' A variable-temperature equipment option adds an Internals sub-tab. NoHeatTransfer
        ' removes it again.
        Assert.AreEqual("Heating|Cooling|Equipment|Internals", Tabs("tabHeating", "|"))
        Assert.AreEqual({True, True, True, False}, Enabled("cboqcal", "chkwetp", "txtawall", "txtuamb"))
        F("chkwetp").Checked = True
        Assert.AreEqual("Yes", blk.WallWetHtc.value)
        ' Wetted-wall coefficients open the separate vapor and liquid wall U boxes and lock the
        ' single wall U box.
        Assert.AreEqual({True, True, False}, Enabled("txtuvwall", "txtulwall", "txtuwall"))
        F("chkenvht").Checked = True
        Assert.AreEqual("Yes", blk.EnvHtTrans.value)
        Assert.IsTrue(F("txtuamb").Enabled)
        ' The vessel area row has a place of its own below the ambient U row.
        Assert.IsFalse(F("txtawall").Bounds.IntersectsWith(F("txtuamb").Bounds) Or F("lblawall").Bounds.IntersectsWith(F("lbluamb").Bounds))
        Pick("cboqcal", "Internals Only")
        Assert.AreEqual("Internals Only", blk.IntHtOpt.value)
        ' "Internals Only" locks the wetted-wall checkbox.
        Assert.IsFalse(F("chkwetp").Enabled)
        TestHost.Type(F("txtuint"), "0.6")
        Assert.AreEqual(0.6, blk.U_int.Value("kW/m2/K"), 0.000001)
        Pick("cbouintuom", "W/m2/K")
        ' 0.6 kW/m2/K is redisplayed as 600.0 W/m2/K.
        Assert.AreEqual("600.0", F("txtuint").Text)
        Pick("cboEqpOpt", "NoHeatTransfer")
        Assert.AreEqual("Heating|Cooling|Equipment", Tabs("tabHeating", "|"))
        Assert.AreEqual({False, True}, Enabled("txtmwall", "txtuamb"))
    End Sub

    <Test>
    Public Sub InitialConditionSpecs()
        F("Chkpspec").Checked = True
        ' Only the pressure becomes Initial, and the energy stays Free.
        Assert.AreEqual("Initial Free Free", Specs("p", "T", "E"))
        ' With no inert, temperature and pressure cannot both be given.
        F("Chktspec").Checked = True
        Assert.IsFalse(F("Chkpspec").Checked)
        Assert.AreEqual("Free Initial Free", Specs("p", "T", "E"))
        Pick("cboInert", "Water")
        Assert.AreEqual("Water", blk.inert.value)
        F("Chkpspec").Checked = True
        ' With Water as the inert, both pressure and temperature can be Initial, and the inert's
        ' mass mc(Water) stays Free.
        Assert.AreEqual("Initial Initial Free Free", Specs("p", "T", "E", "mc(Water)"))
        F("Chktmass").Checked = True
        ' Checking total mass makes Mm Initial and leaves water and ethanol fractions Free. Total
        ' moles then locks and the component-spec box opens.
        Assert.AreEqual("Initial Free Free Initial", Specs("Mm", "z(Water)", "z(Ethanol)", "z(AceticAcid)"))
        Assert.AreEqual({False, True}, Enabled("chktmoles", "ChkCompSpec"))
        F("Chktmass").Checked = False
        ' Unchecking total mass frees Mm and the last fraction and makes that component's mass
        ' mc(AceticAcid) Initial in their place.
        Assert.AreEqual("Free Free Initial", Specs("Mm", "z(AceticAcid)", "mc(AceticAcid)"))
        F("Chkvlspec").Checked = True
        ' The liquid volume spec sets Vl Initial alongside the last fraction.
        Assert.AreEqual("Initial Initial", Specs("Vl", "z(AceticAcid)"))

        ' A case with no composition yet: the total takes the first component's place.
        Reopen(AddressOf NoComposition)
        F("Chktmass").Checked = True
        Assert.AreEqual("Initial Free Initial", Specs("Mm", "z(Water)", "z(Ethanol)"))
    End Sub

    <Test>
    Public Sub CompositionBasisUnitsAndGridEdits()
        Pick("_cboinitbasis_0", "Mass")
        ' Converting mole fractions by molar mass gives the mass fractions. For example,
        ' 0.5×18.015 + 0.375×46.07 + 0.125×60.05 ≈ 33.79, and water's share is 9.01/33.79 ≈ 0.267.
        Assert.AreEqual("Water=0.267 Ethanol=0.511 AceticAcid=0.222", GridValues())
        Pick("_cboinitbasis_2", "Liquid")
        Assert.AreEqual("Water=0.300 Ethanol=0.450 AceticAcid=0.250", GridValues())
        Pick("_cboinitbasis_1", "Holdup")
        Assert.AreEqual(1, F("_cboinitbasis_2").Items.Count)
        ' The Holdup basis shows component masses in kg. Their total is 1350 kg, which matches the
        ' mass fractions above, such as 360/1350 ≈ 0.267.
        Assert.AreEqual("Water=360.000 Ethanol=690.000 AceticAcid=300.000", GridValues())
        Pick("cbocompuom", "lb")
        ' 360 kg is shown as 793.664 lb.
        Assert.AreEqual("793.664", F("UltraGrid1").Rows(0).Cells(1).Value)
        EditCell("UltraGrid1", 1, 1, "1000", Keys.Enter)
        ' Enter commits the edit in the unit shown, so the 1000 is stored as lb.
        Assert.AreEqual(1000.0, blk.mmc("Ethanol").Value("lb"), 0.000001)
        Assert.AreEqual("1000.000", F("UltraGrid1").Rows(1).Cells(1).Value)
        EditCell("UltraGrid1", 2, 1, "5", Keys.Escape)
        Assert.AreEqual(300.0, blk.mmc("AceticAcid").Value("kg"), 0.000001)
        ' Escape discards the edit, so AceticAcid stays 300 kg, shown as 661.387 lb.
        Assert.AreEqual("661.387", F("UltraGrid1").Rows(2).Cells(1).Value)

        ' The component-spec box puts the specs on the chosen basis (mass fractions), not on z.
        Pick("_cboinitbasis_1", "Fraction")
        F("Chkpspec").Checked = True
        F("Chktmass").Checked = True
        F("ChkCompSpec").Checked = True
        Assert.AreEqual("Initial Free Initial Free", Specs("zm(Water)", "zm(Ethanol)", "zm(AceticAcid)", "z(AceticAcid)"))
    End Sub

    <Test>
    Public Sub ReactionsSwitchCountsAndEditors()
        F("chkRcstrswt").Checked = True
        Assert.AreEqual("Yes", blk.ReacSpec.value)
        ' Turning the reactions switch on locks the reaction object frame.
        Assert.IsFalse(F("frmreacobj").Enabled)
        F("chkRcstrswt").Checked = False
        Assert.AreEqual("No", blk.ReacSpec.value)
        ' Each of the first two editor buttons is enabled while its reaction count is non-zero.
        ' Here that is 1 power-law reaction and no LHHW reactions. The third button is unaffected.
        Assert.AreEqual({True, False, True}, Enabled("_cmdEditReactions_0", "_cmdEditReactions_1", "_cmdEditReactions_2"))
        F("SSTabrcstrconfig").SelectedTab = F("_SSTabrcstrconfig_TabPage5")
        TestHost.Pump()
        ' The click opens a modal editor. The first text collected while it ran must name the
        ' editor and the block.
        Dim seen = TestHost.CloseModals(Sub() F("_cmdEditReactions_0").PerformClick())
        Assert.That(seen(0), Does.StartWith("Kinetics_PowerLaw : R1"))
        TestHost.Type(F("txtpowids"), "0")
        TestHost.Type(F("txtlhhwids"), "3")
        Assert.AreEqual({0, 3}, {blk.nprid.value, blk.nlrid.value})
        ' Setting the counts to 0 power-law and 3 LHHW swaps which of the first two buttons is
        ' enabled.
        Assert.AreEqual({False, True}, Enabled("_cmdEditReactions_0", "_cmdEditReactions_1"))
        seen = TestHost.CloseModals(Sub() F("_cmdEditReactions_2").PerformClick())
        Assert.That(seen(0), Does.StartWith("Kinetics_User : R1"))
        seen = TestHost.CloseModals(Sub() F("_cmdEditReactions_1").PerformClick())
        Assert.That(seen(0), Does.StartWith("Kinetics_LHHW : R1"))
    End Sub

    <Test>
    Public Sub HelpSetUpRefreshAndClose()
        F("SSTabrcstrconfig").SelectedTab = F("_SSTabrcstrconfig_TabPage4")
        F("cmdHelp").PerformClick()
        ' The help ID follows the selected tab page.
        Assert.AreEqual(2058, frm.LastHelpID)

        F("Chkpspec").Checked = True
        F("Chktmass").Checked = True
        blk.Mm.spec = "Free"
        F("cmdRun").PerformClick()
        ' Mm was freed on the block behind the form. Run re-applies the checked boxes, so Mm is
        ' Initial again, and the status reads OK.
        Assert.AreEqual({"Initial", "Initial", "Free", "OK"}, {blk.Mm.spec, blk.p.spec, blk.E.spec, F("lblrunstat").Text})
        ' The status label sits outside the tab control, so it stays clickable.
        Assert.IsFalse(F("lblrunstat").Bounds.IntersectsWith(F("SSTabrcstrconfig").Bounds))

        blk.T.Value("C") = 95
        Click(F("lblrunstat"))
        ' Clicking the status label reloads the fields from the block, so the 95 C set directly on
        ' the block appears.
        Assert.AreEqual("95.0", F("txttemp").Text)

        ' Closing drops the component spec, keeps the pressure and total mass specs.
        Pick("_cboinitbasis_0", "Mass")
        F("ChkCompSpec").Checked = True
        Assert.AreEqual("Initial", blk.zm("Water").spec)
        win.Close()
        Assert.AreEqual("Initial Initial Free Initial Free", Specs("p", "Mm", "zm(Water)", "z(Ethanol)", "z(Water)"))
    End Sub

    <Test>
    Public Sub UncheckingASpecRestoresTheModelsDefault()
        ' The block text is edited so that T starts as Initial and E as Free. Unchecking T must
        ' then free T and give E back Initial.
        Reopen(Function(t) t.Replace("T = 80 C kind", "T = 80 C spec=Initial kind").Replace("E = 5000 kJ spec=Initial", "E = 5000 kJ spec=Free"))
        Assert.IsTrue(F("Chktspec").Checked)
        F("Chktspec").Checked = False
        Assert.AreEqual("Free Initial", Specs("T", "E"))
    End Sub

    <Test>
    Public Sub ReopeningShowsTheSpecsLeftAtClose()
        Pick("cboInert", "Water")
        F("Chktspec").Checked = True
        F("Chkpspec").Checked = True
        F("chktmoles").Checked = True
        win.Close()
        ' The window is reopened on the same block object. win and frm are replaced so that the
        ' assertions below read the new window.
        win = Program.Open("LorraBex38_0.RCSTRConf", blk)
        win.Show()
        TestHost.Pump()
        frm = TestHost.Ctl(win)
        Assert.AreEqual({True, True, True, "Water"}, {F("Chkpspec").Checked, F("Chktspec").Checked, F("chktmoles").Checked, F("cboInert").Text})
        ' The checkboxes and the inert are rebuilt from the specs left in the block at close, not
        ' from any state held by the earlier window.
        Assert.AreEqual("Initial Initial Free Free Initial", Specs("p", "T", "E", "mc(Water)", "m"))
    End Sub
End Class

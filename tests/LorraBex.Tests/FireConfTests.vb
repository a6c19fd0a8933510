Imports Simulator

''' <summary>FireConf opened alone on a block, as the host opens it by its ProgId.</summary>
<TestFixture>
Public Class FireConfTests
    Inherits FormTests

    ''' <summary>
    ''' Opens the fire form by its ProgId on the block read from fire.blk, so the asserts below
    ''' start from that file's values.
    ''' </summary>
    Public Sub New()
        MyBase.New("LorraBex38_0.FireConf", "fire.blk")
    End Sub

    <Test>
    Public Sub OpeningLoadsStandardValuesAndFlags()
        ' NFPA-30 is the standard the block holds on opening, and the standard combo offers three
        ' choices.
        Assert.AreEqual("NFPA-30", F("cboFireStd").Text)
        Assert.AreEqual(3, F("cboFireStd").Items.Count)
        Assert.AreEqual("2.5", F("TxtElev").Text)
        Assert.AreEqual("m", F("CboElevuom").Text)
        Assert.AreEqual("3.5", F("TxtDesignP").Text)
        Assert.AreEqual("0.3", F("TxtEnvFactor").Text)
        ' The six flags are compared as one array, so the expected values follow the order of the
        ' check boxes listed: portable tank, spray, insulation, drain, refrigerated, fire active.
        Assert.AreEqual({False, True, False, True, False, True},
                        {F("ChkPorttank").Checked, F("ChkSprayCredit").Checked, F("ChkInsulCredit").Checked,
                         F("ChkDrainCredit").Checked, F("ChkRefrigTank").Checked, F("ChkFireActive").Checked})
    End Sub

    <Test>
    Public Sub StandardIsStoredAndEnablesItsFields()
        ' Both the text and the index are set, as a user's pick does. The asserts then show the
        ' block and the enabled state following API-521.
        F("cboFireStd").Text = "API-521"
        F("cboFireStd").SelectedIndex = F("cboFireStd").FindStringExact("API-521")
        Assert.AreEqual("API-521", blk.Firestandard.value)
        Assert.IsFalse(F("ChkPorttank").Enabled)
        Assert.IsFalse(F("TxtDesignP").Enabled)
        Assert.IsTrue(F("ChkInsulCredit").Enabled)
        Assert.IsTrue(F("TxtElev").Enabled)

        ' A horizontal vessel takes an elevation under API-521 only.
        blk.Orientation.value = "Horizontal"
        ' Orientation was changed on the block behind the form, so it counts only at the next pick
        ' of a standard. Under API-2000 the elevation box then closes, while design pressure and
        ' the refrigerated flag open.
        F("cboFireStd").SelectedIndex = F("cboFireStd").FindStringExact("API-2000")
        Assert.IsFalse(F("TxtElev").Enabled)
        Assert.IsTrue(F("TxtDesignP").Enabled)
        Assert.IsTrue(F("ChkRefrigTank").Enabled)
    End Sub

    <Test>
    Public Sub NumbersAreStoredInTheChosenUnit()
        F("CboElevuom").SelectedIndex = F("CboElevuom").FindStringExact("ft")
        ' 2.5 m shown in feet is 2.5 / 0.3048 = 8.20210, printed as 8.2021.
        Assert.AreEqual("8.2021", F("TxtElev").Text)
        ' The letter is dropped as typed, leaving 10 ft. That is stored in base metres as 10 ×
        ' 0.3048 = 3.048.
        TestHost.Type(F("TxtElev"), "1x0")
        Assert.AreEqual("10.0", F("TxtElev").Text)
        Assert.AreEqual(3.048, blk.Elevation.Value("m"), 0.000001)

        ' Text with no digits is refused: the stored 3.5 bar is kept and the box shows it again.
        TestHost.Type(F("TxtDesignP"), "abc")
        Assert.AreEqual(3.5, blk.DesignP.Value("bar"), 0.000001)
        Assert.AreEqual("3.5", F("TxtDesignP").Text)

        TestHost.Type(F("TxtEnvFactor"), "0.75")
        ' The environment factor has no unit, so the typed number is stored as it stands.
        Assert.AreEqual(0.75, blk.EnvFactor.value)
    End Sub

    <Test>
    Public Sub FlagsAreStoredAndGateTheirFields()
        ' Checking portable tank stores Yes and closes the spray credit and the design pressure;
        ' unchecking it reopens the spray credit.
        F("ChkPorttank").CheckState = CheckState.Checked
        Assert.AreEqual("Yes", blk.PortableTank.value)
        Assert.IsFalse(F("ChkSprayCredit").Enabled)
        Assert.IsFalse(F("TxtDesignP").Enabled)
        F("ChkPorttank").CheckState = CheckState.Unchecked
        Assert.IsTrue(F("ChkSprayCredit").Enabled)

        F("ChkInsulCredit").CheckState = CheckState.Checked
        Assert.AreEqual("Yes", blk.InsulCredit.value)
        Assert.IsTrue(F("TxtEnvFactor").Enabled)
        F("ChkSprayCredit").CheckState = CheckState.Unchecked
        F("ChkDrainCredit").CheckState = CheckState.Unchecked
        F("ChkRefrigTank").CheckState = CheckState.Checked
        F("ChkFireActive").CheckState = CheckState.Unchecked
        Assert.AreEqual({"No", "No", "Yes"}, {blk.WaterSprayCredit.value, blk.DrainCredit.value, blk.RefrigeratedTank.value})
        ' The fire-active flag is stored as the number 0, not as the No text the other flags use.
        Assert.AreEqual(0, blk.FireActive.value)
    End Sub
End Class

' A Windows Forms user control for viewing and editing a vessel's fire-case settings, which are
' held on the ControlContext object. UserControl_Show calls init_form, which copies the context
' values into the combo boxes, text boxes and check boxes. After that, each control's event
' handler writes the user's change back to the context: "Yes"/"No" strings for most check boxes,
' and 1/0 for FireActive. Choosing a fire standard, the vessel orientation and the portable-tank
' box together decide which inputs are enabled. IsInit is True only while init_form runs, so the
' standard-change logic can tell loading apart from user edits.
#Region "Imports statements"
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports DynamicsShared
#End Region

Partial Public Class FireConf
    Inherits DynamicsShared.UserControlBase

#Region "Variables"
    ''' <summary>
    ''' Raised for the duration of init_form. OnCboFireStdUpdate reads it to avoid writing
    ''' InsulCredit from ChkInsulCredit while that box has not yet been loaded from the context.
    ''' </summary>
    Private IsInit As Boolean = False
    Private m_controlcontext As Object
    Private Utils As New VBUtils_class
#End Region

#Region "Properties"
    Public Property VBUtils() As VBUtils_class
        Get
            Return Utils
        End Get
        Set(ByVal Value As VBUtils_class)
            Utils = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns Orientation.value if reading it through TryComOper succeeds. Otherwise it falls back
    ''' to VsType.value, and if that also fails it returns Nothing. With Nothing, the "Vertical"
    ''' test in OnCboFireStdUpdate is False, so elevation then stays enabled only under API-521.
    ''' </summary>
    Private ReadOnly Property VesselOrientation() As String
        Get
            Dim id As String
            If Not VBUtils_class.TryComOper(Sub()
                                                id = ControlContext.Orientation.value
                                            End Sub, 0) Then
                If Not VBUtils_class.TryComOper(Sub()
                                                    id = ControlContext.VsType.value
                                                End Sub, 0) Then
                    id = Nothing
                End If
            End If
            Return id
        End Get
    End Property

#End Region

#Region "Methods"
    ''' <summary>
    ''' Does nothing without a context. The combos are filled first, then the numbers are formatted
    ''' and the check boxes are set. Setting a CheckState can raise that box's CheckStateChanged
    ''' handler, which writes the same value back to the context.
    ''' </summary>
    Public Sub init_form()
        If ControlContext Is Nothing Then Exit Sub
        IsInit = True
        ' In this pattern at least one digit appears on each side of the point, with up to six
        ' decimals. The text boxes and both unit-change handlers use it.
        Utils.numform = "#0.0#####"
        Utils.InitCbo(cboFireStd, ControlContext.Firestandard)
        Utils.InitCboUOM(CboElevuom, ControlContext.Elevation)
        Utils.InitCboUOM(cbodesignPuom, ControlContext.DesignP)
        TxtEnvFactor.Text = VBUtils_class.FormatAsString(ControlContext.EnvFactor.value, Utils.numform)
        ' Design pressure and elevation are shown in whatever units the context currently holds.
        ' The unit combos filled above are expected to match those units.
        TxtDesignP.Text = VBUtils_class.FormatAsString(ControlContext.DesignP.value("CurrentUnits"), Utils.numform)
        TxtElev.Text = VBUtils_class.FormatAsString(ControlContext.Elevation.value("CurrentUnits"), Utils.numform)

        If ControlContext.PortableTank.value = "Yes" Then
            ChkPorttank.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkPorttank.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If ControlContext.WaterSprayCredit.value = "Yes" Then
            ChkSprayCredit.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkSprayCredit.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If ControlContext.InsulCredit.value = "Yes" Then
            ChkInsulCredit.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkInsulCredit.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If ControlContext.DrainCredit.value = "Yes" Then
            ChkDrainCredit.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkDrainCredit.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If ControlContext.RefrigeratedTank.value = "Yes" Then
            ChkRefrigTank.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkRefrigTank.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        ' FireActive is numeric, not "Yes"/"No". A stored 2 shows as checked, and if that changes
        ' the box's state, ChkFireActive_CheckStateChanged stores it back as 1.
        If ControlContext.FireActive.value > 0 Then
            ChkFireActive.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ChkFireActive.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        ' Must be cleared here, otherwise later user changes to the standard would never sync
        ' InsulCredit or the environment-factor enabling.
        IsInit = False
    End Sub

    ''' <summary>
    ''' The combo text is stored first because OnCboFireStdUpdate decides everything from
    ''' ControlContext.Firestandard.value, not from the combo.
    ''' </summary>
    Private Sub cboFireStd_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboFireStd.SelectedIndexChanged

        ControlContext.Firestandard.value = cboFireStd.Text

        OnCboFireStdUpdate()
    End Sub

    ''' <summary>
    ''' Starts from a base state (elevation on, all credits and design pressure off), then enables
    ''' groups by standard. The result for each standard: NFPA-30 enables every credit, refrigerated
    ''' tank and design pressure. API-521 enables insulation and drainage, and elevation for any
    ''' orientation. API-2000 enables insulation, drainage, refrigerated tank and design pressure.
    ''' Any other value leaves only elevation, and only for vertical vessels.
    ''' </summary>
    Private Sub OnCboFireStdUpdate() Handles cboFireStd.SelectedIndexChanged

        ' These elevation settings are always overwritten by the orientation test below.
        LblElev.Enabled = True
        TxtElev.Enabled = True
        CboElevuom.Enabled = True

        ChkPorttank.Enabled = False
        ChkSprayCredit.Enabled = False
        ChkInsulCredit.Enabled = False
        ChkDrainCredit.Enabled = False
        TxtEnvFactor.Enabled = False
        LblEnvValue.Enabled = False
        ChkRefrigTank.Enabled = False
        LblDesignP.Enabled = False
        TxtDesignP.Enabled = False
        cbodesignPuom.Enabled = False

        If ControlContext.Firestandard.value = "NFPA-30" Then
            ChkPorttank.Enabled = True
            ChkSprayCredit.Enabled = True
            ChkRefrigTank.Enabled = True
            LblDesignP.Enabled = True
            TxtDesignP.Enabled = True
            cbodesignPuom.Enabled = True
            ChkInsulCredit.Enabled = True
            ChkDrainCredit.Enabled = True
        End If

        '''Elevation only applicable for vert vessel
        If VesselOrientation = "Vertical" Then
            LblElev.Enabled = True
            TxtElev.Enabled = True
            CboElevuom.Enabled = True
        Else
            If ControlContext.Firestandard.value = "API-521" Then
                LblElev.Enabled = True
                TxtElev.Enabled = True
                CboElevuom.Enabled = True
            Else
                LblElev.Enabled = False
                TxtElev.Enabled = False
                CboElevuom.Enabled = False
            End If
        End If

        '''Insulation & Drainage are required for API-521 and API-2000
        If ControlContext.Firestandard.value = "API-521" Or ControlContext.Firestandard.value = "API-2000" Then
            ChkInsulCredit.Enabled = True
            ChkDrainCredit.Enabled = True

            ' The environment factor is tied to insulation only for API-521 and API-2000. For
            ' NFPA-30 it stays disabled from the base state, even when insulation credit is
            ' checked.
            If Not IsInit Then
                If ChkInsulCredit.CheckState = System.Windows.Forms.CheckState.Checked Then
                    ControlContext.InsulCredit.value = "Yes"
                    TxtEnvFactor.Enabled = True
                    LblEnvValue.Enabled = True
                Else
                    ControlContext.InsulCredit.value = "No"
                    TxtEnvFactor.Enabled = False
                    LblEnvValue.Enabled = False
                End If
            End If
        End If

        '''Refrigerated tank only applicable for API-2000 and NFPA-30

        If ControlContext.Firestandard.value = "API-2000" Or ControlContext.Firestandard.value = "NFPA-30" Then
            ChkRefrigTank.Enabled = True
            LblDesignP.Enabled = True
            TxtDesignP.Enabled = True
            cbodesignPuom.Enabled = True
        End If

    End Sub



    ''' <summary>
    ''' Changing units converts the stored elevation through the context. The value is then re-read
    ''' in the new units, rounded to 4 decimals and shown with numform.
    ''' </summary>
    Private Sub CboElevuom_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CboElevuom.SelectedIndexChanged
        ControlContext.Elevation.Units = CboElevuom.Text
        TxtElev.Text = VBUtils_class.FormatAsString(System.Math.Round(ControlContext.Elevation.value("CurrentUnits"), 4), Utils.numform)

    End Sub

    Private Sub ChkFireActive_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkFireActive.CheckStateChanged
        If ChkFireActive.CheckState = System.Windows.Forms.CheckState.Checked Then
            ControlContext.FireActive.value = 1
        Else
            ControlContext.FireActive.value = 0
        End If
    End Sub

    Private Sub ChkDrainCredit_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkDrainCredit.CheckStateChanged
        If ChkDrainCredit.CheckState = System.Windows.Forms.CheckState.Checked Then
            ControlContext.DrainCredit.value = "Yes"
        Else
            ControlContext.DrainCredit.value = "No"
        End If
    End Sub

    Private Sub ChkInsulCredit_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkInsulCredit.CheckStateChanged
        If ChkInsulCredit.CheckState = System.Windows.Forms.CheckState.Checked Then
            ControlContext.InsulCredit.value = "Yes"
            TxtEnvFactor.Enabled = True
            LblEnvValue.Enabled = True
        Else
            ControlContext.InsulCredit.value = "No"
            TxtEnvFactor.Enabled = False
            LblEnvValue.Enabled = False
        End If
    End Sub


    Private Sub ChkPorttank_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkPorttank.CheckStateChanged
        If ChkPorttank.CheckState = System.Windows.Forms.CheckState.Checked Then
            ControlContext.PortableTank.value = "Yes"
        Else
            ControlContext.PortableTank.value = "No"
        End If
        OnchkPorttank()
    End Sub

    ''' <summary>
    ''' Reads the stored value rather than the box, so the handler above must write PortableTank
    ''' first. Only an exact "No" enables the dependent inputs. These inputs are switched without
    ''' consulting the selected standard.
    ''' </summary>
    Private Sub OnchkPorttank() Handles ChkPorttank.CheckStateChanged

        Dim enbl As Boolean = False
        If ControlContext.PortableTank.value = "No" Then enbl = True
        ChkSprayCredit.Enabled = enbl
        ChkInsulCredit.Enabled = enbl
        ChkDrainCredit.Enabled = enbl
        ChkRefrigTank.Enabled = enbl
        LblDesignP.Enabled = enbl
        TxtDesignP.Enabled = enbl
        cbodesignPuom.Enabled = enbl

    End Sub

    Private Sub ChkRefrigTank_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkRefrigTank.CheckStateChanged
        If ChkRefrigTank.CheckState = System.Windows.Forms.CheckState.Checked Then
            ControlContext.RefrigeratedTank.value = "Yes"
        Else
            ControlContext.RefrigeratedTank.value = "No"
        End If
    End Sub

    Private Sub ChkSprayCredit_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkSprayCredit.CheckStateChanged
        If ChkSprayCredit.CheckState = System.Windows.Forms.CheckState.Checked Then
            ControlContext.WaterSprayCredit.value = "Yes"
        Else
            ControlContext.WaterSprayCredit.value = "No"
        End If
    End Sub

    Private Sub TxtElev_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtElev.KeyPress
        ' Passes the text box, the context entry resolved by name and the selected unit text, so
        ' keystrokes are checked against that entry.
        Utils.Numbox_key(TxtElev, ControlContext.Resolve("Elevation"), eventArgs, CboElevuom.Text)
    End Sub

    Private Sub TxtElev_Leave(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles TxtElev.LostFocus
        ' On losing focus, the typed text is checked and stored into the resolved Elevation entry
        ' in the units shown in CboElevuom.
        Utils.Numbox_CheckandSet(TxtElev, ControlContext.Resolve("Elevation"), CboElevuom.Text)
    End Sub

    ''' <summary>
    ''' Works the same way as the elevation unit handler: the stored design pressure is re-read in
    ''' the new units, rounded to 4 decimals and redisplayed.
    ''' </summary>
    Private Sub cbodesignPuom_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cbodesignPuom.SelectedIndexChanged
        ControlContext.DesignP.Units = cbodesignPuom.Text
        TxtDesignP.Text = VBUtils_class.FormatAsString(System.Math.Round(ControlContext.DesignP.value("CurrentUnits"), 4), Utils.numform)
    End Sub

    Private Sub TxtDesignP_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtDesignP.KeyPress
        Utils.Numbox_key(TxtDesignP, ControlContext.Resolve("DesignP"), eventArgs, cbodesignPuom.Text)
    End Sub

    Private Sub TxtDesignP_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDesignP.LostFocus
        Utils.Numbox_CheckandSet(TxtDesignP, ControlContext.Resolve("DesignP"), cbodesignPuom.Text)
    End Sub


    Private Sub TxtEnvFactor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtEnvFactor.KeyPress
        ' The environment factor has no unit combo, so a fixed units string is passed instead of
        ' combo text.
        Utils.Numbox_key(TxtEnvFactor, ControlContext.Resolve("EnvFactor"), eventArgs, "Current Units")
    End Sub

    Private Sub TxtEnvFactor_Leave(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles TxtEnvFactor.LostFocus
        ' Uses the same fixed units string as the key handler, so typing checks and the final
        ' store use matching units.
        Utils.Numbox_CheckandSet(TxtEnvFactor, ControlContext.Resolve("EnvFactor"), "Current Units")
    End Sub

    Protected Overrides Sub UserControl_Show()
        If ControlContext Is Nothing Then Exit Sub
        ' Form loading is skipped while the context has an empty path, so init_form only runs
        ' against a context that GetPath reports as placed.
        If ControlContext.GetPath = "" Then Exit Sub
        init_form()
    End Sub
#End Region
End Class

' Part of the RCSTR configuration control: it picks each component's initial-value array from
' ControlContext according to three basis combo boxes, and it prepares the control when shown. On
' show, it stops early without a context or path, shares the context with Utils and the three
' kinetics forms, and sets the window caption once. It then resets tab, editing and number-format
' state, picks the reaction object by context type, and finally calls init_form.
Imports DynamicsShared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class RCSTRConf
    Inherits UserControlBase

    ''' <summary>
    ''' The first combo chooses mass versus non-mass, the second fraction versus not, and the third
    ''' the phase. For example, "Mass", "Fraction" and "Vapor" return ControlContext.ym(comp). An
    ''' unmatched phase text leaves the result as Nothing. ininumform is always updated as a side
    ''' effect.
    ''' </summary>
    Private Function GetIniVar(ByRef comp As String) As Object

        If _cboinitbasis_0.Text = "Mass" Then
            If _cboinitbasis_1.Text = "Fraction" Then
                Select Case _cboinitbasis_2.Text
                    Case "Total"
                        GetIniVar = ControlContext.zm(comp)
                    Case "Vapor"
                        GetIniVar = ControlContext.ym(comp)
                    Case "Liquid", "Liquid (mixed)"
                        GetIniVar = ControlContext.xm(comp)
                    Case "Liquid1"
                        GetIniVar = ControlContext.xm1(comp)
                    Case "Liquid2"
                        GetIniVar = ControlContext.xm2(comp)
                End Select
            Else
                ' Without "Fraction", the mass branch returns mmc whatever the phase combo says.
                GetIniVar = ControlContext.mmc(comp)
            End If
        Else
            If _cboinitbasis_1.Text = "Fraction" Then
                Select Case _cboinitbasis_2.Text
                    Case "Total"
                        GetIniVar = ControlContext.z(comp)
                    Case "Vapor"
                        GetIniVar = ControlContext.Y(comp)
                    Case "Liquid", "Liquid (mixed)"
                        GetIniVar = ControlContext.X(comp)
                    Case "Liquid1"
                        GetIniVar = ControlContext.X1(comp)
                    Case "Liquid2"
                        GetIniVar = ControlContext.X2(comp)
                End Select
            Else
                GetIniVar = ControlContext.mc(comp)
            End If
        End If
        ' The format depends only on the fraction choice, not on mass or phase.
        If _cboinitbasis_1.Text = "Fraction" Then
            ininumform = "0.000"
        Else
            ininumform = "#0.000"
        End If
    End Function

    Private Sub UserControl_ReadProperties(ByRef PropBag As Object)
        ' Without a stored property, the context becomes Nothing.
        m_controlcontext = PropBag.ReadProperty("ControlContext", Nothing)
    End Sub

    Protected Overrides Sub UserControl_Show()

        ' Without a context and a non-empty path, nothing below is bound or initialized.
        If ControlContext Is Nothing Then
            Exit Sub
        End If
        If ControlContext.GetPath = "" Then
            Exit Sub
        End If

        'Bind VBUtils to ControlContext
        Utils.ControlContext = ControlContext
        Form_PowerLaw.ControlContext = ControlContext
        Form_PowerLaw.Parent_Renamed = Me
        Form_LHHW.ControlContext = ControlContext
        Form_User.ControlContext = ControlContext

        ' blSized stays True afterwards, so the caption is set only on the first show.
        If Not blSized Then
            Dim myVariant As String
            myVariant = "RCSTR Configure : " + ControlContext.name
            VBConstants.SetWindowText(Utils.GetOCXWhWnd(Me.Handle.ToInt32), myVariant)
            blSized = True
        End If

        Utils.MyTab = SSTabrcstrconfig
        Utils.MyTab.SelectedIndex = 0
        tabHeating.SelectedIndex = 0

        'Initialize IsTabbed flag
        Utils.IsTabbed = True

        'Initialize Editing
        Utils.Editing = False

        'initialize numberformat for this module
        Utils.numform = "#0.0######"
        ' Only the type name "RCSTR" uses ReacSpec; every other type gets DisableReacs.
        If ControlContext.TypeName = "RCSTR" Then
            ReacObject = ControlContext.ReacSpec
        Else
            ReacObject = ControlContext.DisableReacs
        End If

        init_form()

    End Sub


End Class

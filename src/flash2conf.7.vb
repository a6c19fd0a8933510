Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    Private Sub chkLiqHead_Click() Handles chkLiqHead.CheckStateChanged
        If chkLiqHead.Checked = False Then
            ' The checkbox is stored as the text "Yes" or "No".
            ControlContext.LiquidHead.value = "No"
        Else
            ControlContext.LiquidHead.value = "Yes"
        End If

    End Sub

    Private Sub cmdEditRxn_Click() Handles cmdEditRxn.Click

        Dim RxnCnt As Short = List2.Items.Count()
        If RxnCnt > 0 Then
            Dim slctitem As String
            If List2.SelectedIndex <> -1 Then
                slctitem = List2.SelectedItem.ToString
            Else
                ' With nothing selected, the first set in List2 is opened.
                slctitem = List2.Items.Item(0).ToString
            End If

            Dim formname As String = "Reactions." & slctitem & ".Configure"
            ControlContext.Application.activedocument.LaunchFormView(formname)
        End If

    End Sub

    Private Sub cmdNewRxn_Click() Handles cmdNewRxn.Click
        Dim i As Short
        ' The pattern is anchored only at the start, so a name must begin with a letter and
        ' anything may follow.
        Dim pat As New System.Text.RegularExpressions.Regex("^[A-Za-z]+\d*")
        Dim answer As MsgBoxResult
        Dim SS As String
        SS = InputBox("Please enter the reaction set name.", "Reactions")
        ' An empty entry, including a cancelled prompt, adds nothing.
        If SS = "" Then Exit Sub
        If Not pat.IsMatch(SS) Then
            answer = DynamicsShared.VBUtils_class.ADMsgBox("Please enter valid reaction set name.", MsgBoxStyle.OkOnly, "Reactions")
            Exit Sub
        End If

        ' Names must be unique across both lists, compared without regard to case.
        For i = 0 To List1.Items.Count - 1
            If StrComp(List1.Items.Item(i), SS, CompareMethod.Text) = 0 Then
                answer = DynamicsShared.VBUtils_class.ADMsgBox("Reaction set name: " & SS & " already exists.", MsgBoxStyle.OkOnly, "Reactions")
                Exit Sub
            End If
        Next i

        For i = 0 To List2.Items.Count - 1
            If StrComp(List2.Items.Item(i), SS, CompareMethod.Text) = 0 Then
                answer = DynamicsShared.VBUtils_class.ADMsgBox("Reaction set name: " & SS & " already exists.", MsgBoxStyle.OkOnly, "Reactions")
                Exit Sub
            End If
        Next i
        AddStructure(SS)
        ' A new set goes into List1, so it is not used until the user selects it.
        List1.Items.Add(SS)
        UpdateButton()
        UpdateEditRxnButton()

        Dim formname As String = "Reactions." & SS & ".Configure"
        ControlContext.Application.activedocument.LaunchFormView(formname)

    End Sub

    Private Sub chkwetp_Click() Handles WetPointCheckBox.Click

        ' A wet-wall setting uses separate vapor and liquid wall coefficients and disables the
        ' single wall coefficient. The two groups are always opposite.
        If WetPointCheckBox.Checked = True Then
            ControlContext.WallWetHtc.value = "Yes"
            Me.lbluvwall.Enabled = True
            Me.txtuvwall.Enabled = True
            Me.cbouvwalluom.Enabled = True
            Me.lblulwall.Enabled = True
            Me.txtulwall.Enabled = True
            Me.cboulwalluom.Enabled = True
            Me.lbluwall.Enabled = False
            Me.txtuwall.Enabled = False
            Me.cbouwalluom.Enabled = False
        Else
            ControlContext.WallWetHtc.value = "No"
            Me.lbluvwall.Enabled = False
            Me.txtuvwall.Enabled = False
            Me.cbouvwalluom.Enabled = False
            Me.lblulwall.Enabled = False
            Me.txtulwall.Enabled = False
            Me.cboulwalluom.Enabled = False
            Me.lbluwall.Enabled = True
            Me.txtuwall.Enabled = True
            Me.cbouwalluom.Enabled = True
        End If

    End Sub

    Private Sub cmdEditUReactions_Click() Handles cmdEditUReactions.Click
        Dim MyDocOption As String
        MyDocOption = "User"

        On Error GoTo RxnError
        Form_User.ShowDialog()
        Exit Sub
RxnError:
        ' Any error raised by the dialog is shown with its description and number instead of
        ' propagating.
        DynamicsShared.VBUtils_class.ADMsgBox("Error occured during  reaction definition" & vbCrLf & Err.Description & vbCrLf & "Number: " & CStr(Err.Number), MsgBoxStyle.Critical, Nothing)
    End Sub

    Private Sub cmdHelp_Click() Handles cmdHelp.Click
        OpenHelp()
    End Sub

    Private Sub cmdNormalize_Click() Handles cmdNormalize.Click
        ' Normalizing applies only to a "Fraction" basis; other bases are left untouched.
        If Me._cboinitbasis_1.Text = "Fraction" Then
            Dim sum As Double = 0
            Dim oldvalue As Double

            'first get the sum
            For Each comp In Utils.compset
                acompobj = GetIniVar(comp)
                oldvalue = acompobj.value
                sum = sum + oldvalue
            Next comp

            ' Values are rescaled only when the sum is outside 0.9999 to 1.0001. For example, 0.2
            ' and 0.3 sum to 0.5 and become 0.4 and 0.6.
            If sum > 1.0001 Or sum < 0.9999 Then    'bad initialization, then modify it
                For Each comp In Utils.compset
                    acompobj = GetIniVar(comp)
                    oldvalue = acompobj.value
                    acompobj.value = oldvalue / sum
                Next comp

                'Finally, we need to reload the cell values in the grid
                Call BuildTable()
            End If
        End If
    End Sub

    Private Sub cmdSel_Click() Handles cmdSel.Click

        If Me.List1.Items.Count <> 0 Then
            Dim Index As Short
            Index = List1.SelectedIndex
            If Index >= 0 Then
                'select it only if the Item exists; >=0 since Index is zero for the very first Item
                Dim pc As String
                pc = List1.Items.Item(Index).ToString
                List2.Items.Add(pc)
                List1.Items.RemoveAt(Index)
            End If
        End If
        ' The refresh calls run even when nothing moved.
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()

    End Sub

    Private Sub cmdSelAll_Click() Handles cmdSelAll.Click
        Dim i As Short
        If List1.Items.Count() <> 0 Then
            ' All items are copied first and the list is cleared afterwards, so indices do not
            ' shift during the loop.
            For i = 0 To List1.Items.Count() - 1
                List2.Items.Add(List1.Items.Item(i))
            Next
            List1.Items.Clear()
        End If
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()

    End Sub

    Private Sub cmdUnsel_Click() Handles cmdUnsel.Click

        If Me.List2.Items.Count <> 0 Then
            Dim Index As Short
            Index = Me.List2.SelectedIndex
            If Index >= 0 Then    'select it only if the Item exists
                List1.Items.Add(List2.Items.Item(Index))
                List2.Items.RemoveAt(Index)
            End If
        End If
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()

    End Sub

    Private Sub cmdUnselAll_Click() Handles cmdUnselAll.Click
        Dim i As Short
        If Me.List2.Items.Count() <> 0 Then
            For i = 0 To List2.Items.Count() - 1
                List1.Items.Add(Me.List2.Items.Item(i))
            Next
            List2.Items.Clear()
        End If
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()

    End Sub

    Private Sub FrmFireParams_DragDrop(ByRef Source As Control, ByRef X As Single, ByRef Y As Single)


    End Sub

    Private Sub FrmMain_DblClick() Handles FrmMain.DoubleClick
        Me.init_form()
    End Sub


    Private Sub RCSTRext_update()

        If Me.ChkDisengSwt.Checked = False Then
            Me.HideTab(Me.SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage2")
        Else
            ' The third argument is the tab's position when shown: 2 here and 6 for the fire tab.
            Me.ShowTab(Me.SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage2", 2)
        End If

        If Me.ChkFireCalcs.Checked = False Then
            Me.HideTab(Me.SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage6")
        Else
            Me.ShowTab(Me.SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage6", 6)
        End If

    End Sub
    Private Sub cboswell_Click() Handles cboswell.SelectedIndexChanged
        ControlContext.alpha_calc.value = cboswell.Text


    End Sub

    ''' <summary>
    ''' The phase text is stored before anything else; the Tag is then built from three lowercased
    ''' letters: the first, the one at index 13 and the last. A text starting "V", with "l" at index
    ''' 13 and ending in "d", gives "vld".
    ''' </summary>
    Private Sub cboValidPhase_Click() Handles cboValidPhase.SelectedIndexChanged
        ControlContext.ValidPhases.value = cboValidPhase.Text
        If cboValidPhase.Text.ToString.Length >= 13 Then
            cboValidPhase.Tag = LCase(cboValidPhase.Text.ToString.Substring(0, 1)) _
                                                & LCase(cboValidPhase.Text.ToString.Substring(13, 1)) _
                                                & LCase(cboValidPhase.Text.ToString.Substring(cboValidPhase.Text.ToString.Length - 1, 1))
        Else
            cboValidPhase.Tag = ""
        End If

        ' Every control change below applies only in Dynamic mode; in any other mode the phase is
        ' stored but the enabled states stay as they were.
        If ControlContext.mode.value = "Dynamic" Then
            ' The length check keeps Substring(0, 4) from throwing on a short or empty flow type.
            If cboFlowType.Text.Length >= 4 Then
                If cboFlowType.Text.Substring(0, 4) = "User" Then
                    ' The beta input is used only with a user flow type and a Tag of "vld" or
                    ' "vfr". Other flow types leave its enabled state unchanged.
                    If cboValidPhase.Tag = "vld" Or cboValidPhase.Tag = "vfr" Then
                        Me.txtFTbeta.Enabled = True
                        Me.lblFTbeta.Enabled = True
                    Else
                        Me.txtFTbeta.Enabled = False
                        Me.lblFTbeta.Enabled = False
                    End If
                End If
            End If
            If cboValidPhase.Text = "Liquid-Only" Then
                Me.txtTvent.Enabled = True
                Me.cboTventuom.Enabled = True
                Me.lbltvent.Enabled = True
            Else
                Me.txtTvent.Enabled = False
                Me.cboTventuom.Enabled = False
                Me.lbltvent.Enabled = False
            End If

            ' Exact, case-sensitive match. With vapor only, the liquid UA inputs for top and
            ' bottom, heating and cooling, are grayed out.
            Dim isVaporOnly As Boolean = String.Equals(cboValidPhase.Text, "Vapor-Only")
            Utils.GrayOut(Me.lblL_UA_Top, isVaporOnly)
            Utils.GrayOut(Me.txtL_UA_Top, isVaporOnly)
            Utils.GrayOut(Me.cboL_UA_Topuom, isVaporOnly)
            Utils.GrayOut(Me.lblL_UA_Bot, isVaporOnly)
            Utils.GrayOut(Me.txtL_UA_Bot, isVaporOnly)
            Utils.GrayOut(Me.cboL_UA_Botuom, isVaporOnly)

            Utils.GrayOut(Me.lblL_UACool_Top, isVaporOnly)
            Utils.GrayOut(Me.txtL_UACool_Top, isVaporOnly)
            Utils.GrayOut(Me.cboL_UACool_Topuom, isVaporOnly)
            Utils.GrayOut(Me.lblL_UACool_Bot, isVaporOnly)
            Utils.GrayOut(Me.txtL_UACool_Bot, isVaporOnly)
            Utils.GrayOut(Me.cboL_UACool_Botuom, isVaporOnly)


            ' Initial-basis controls depend on the phase choice, so they are refreshed last.
            Call cboinitbasis_Click(1)

        End If

    End Sub



    Private Sub cboVesTyp_Click() Handles cboVesTyp.SelectedIndexChanged
        If cboVesTyp.Text = "Spherical" Then
            ' A spherical vessel is stored as Horizontal, and its length is forced to 0 and
            ' locked.
            ControlContext.Orientation.value = "Horizontal"
            txtlength.Text = Str(0)
            txtlength.Enabled = False
            cbolenguom.Enabled = False
        Else
            ControlContext.Orientation.value = cboVesTyp.Text
            txtlength.Enabled = True
            cbolenguom.Enabled = True
        End If
        ' Only Horizontal is labelled "Length:"; every other type, including Spherical, shows
        ' "Height:".
        If cboVesTyp.Text = "Horizontal" Then
            lbllength.Text = "Length:"
        Else
            lbllength.Text = "Height:"
        End If


    End Sub


    Private Sub chkRcstrswt_Click() Handles RcStrSwitchCheck.CheckStateChanged
        If RcStrSwitchCheck.Checked = True Then
            ControlContext.disablereacs.value = "Yes"
        Else
            ControlContext.disablereacs.value = "No"
        End If
        ' This depends only on nurid being above zero (after Int), not on the checkbox state.
        Me.cmdEditUReactions.Enabled = Int(ControlContext.nurid.value) > 0

    End Sub


End Class

''' <summary>
''' Displays live results for one unit held in ControlContext, refreshed by polling.
''' UserControl_Show must run first: it returns early when there is no context or its path is empty.
''' Otherwise it builds the shared Utils helper, fills each unit combo and caches the total volume
''' V. It then draws the level picture and starts Timer1. Each tick re-reads the variables,
''' reformats the labels in the units chosen in the combos, redraws through DrawRec and restarts the
''' timer. Each combo stops the timer while its list is open and restarts it on close.
''' </summary>
<System.Runtime.InteropServices.ProgId("LorraBex38_0.RCSTRRes")> _
Public Class Rcstrres
    Inherits DynamicsShared.UserControlBase
    ''' <summary>
    ''' Read from and written to the property bag by the ReadProperties and WriteProperties
    ''' handlers; the rest of the control uses the base ControlContext instead.
    ''' </summary>
    Private m_controlcontext As Object

    ''' <summary>
    ''' Set after the window title is first written, so later Show calls on this instance skip the
    ''' title step.
    ''' </summary>
    Private blSized As Boolean

    ''' <summary>
    ''' Total volume cached once in UserControl_Show; DrawRec scales both bar heights against it,
    ''' and ticks do not refresh it.
    ''' </summary>
    Dim V As Double

    Public Event ControlContextChange() ' This event will be raised whenever the control context changes

    Private Utils As DynamicsShared.VBUtils_class

    ''' <summary>
    ''' Forwards to the base class and raises ControlContextChange on every set, even when the same
    ''' object is assigned again.
    ''' </summary>
    Public Overrides Property ControlContext() As Object

        Get

            ControlContext = MyBase.ControlContext

        End Get

        Set(ByVal Value As Object)

            MyBase.ControlContext = Value

            RaiseEvent ControlContextChange() ' Raised the Context change event 

        End Set

    End Property

    ' returns the context sensitive help ID to DynamicsShared.UserControlBase

    Protected Overrides ReadOnly Property HelpID() As Integer

        Get

            HelpID = 2075

        End Get

    End Property

    Public ReadOnly Property ATVBPrintStyle() As Object

        Get

            ATVBPrintStyle = Nothing

        End Get

    End Property

    ''' <summary>
    ''' Stops the timer first so a slow update cannot overlap the next tick; the restart at the end
    ''' only runs if nothing above throws.
    ''' </summary>
    Private Sub Timer1_Timer() Handles Timer1.Tick
        Timer1.Stop()

        With ControlContext
            'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.UpdateVariables. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            .UpdateVariables()
            ' Flow, swelled volume and x0 are shown only when the solver marks them algebraic or
            ' state variables; otherwise their labels are blanked.
            If .g_out_v.IsAlgebraicVariable Or .g_out_v.IsStateVariable Then
                'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Label1.Text = DynamicsShared.VBUtils_class.FormatAsString(.g_out_v.Value(cboFuom.Text), "#0.000")
            Else
                ' Blanks the label only when it still has text, so repeated ticks do not reassign
                ' an empty string.
                If (Not (Label1.Text.Equals(""))) Then
                    Label1.Text = ""
                End If
            End If
            'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Label7.Text = DynamicsShared.VBUtils_class.FormatAsString(.V.Value(ReactorVolumeUnitCombo.Text), "#0.000")
            If .V_Swell.IsAlgebraicVariable Or .V_Swell.IsStateVariable Then
                'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Label8.Text = DynamicsShared.VBUtils_class.FormatAsString(.V_Swell.Value(SwelledVolumeUnitCombo.Text), "#0.000")
            Else
                If (Not (Label8.Text.Equals(""))) Then
                    Label8.Text = ""
                End If
            End If
            'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Label16.Text = DynamicsShared.VBUtils_class.FormatAsString(.Vl.Value(LiquidVolumeUnitCombo.Text), "#0.000")
            If .x0.IsAlgebraicVariable Or .x0.IsStateVariable Then
                'UPGRADE_WARNING: Couldn't resolve default property of object .x0.Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Label11.Text = DynamicsShared.VBUtils_class.FormatAsString(.x0.Value("CurrentUnits"), "0.000")
                ' The test reads back the rounded label text, not the raw value. With "0.000"
                ' formatting, 0.9996 shows as "1.000" and counts as Vapor, 0.0004 shows as "0.000"
                ' and counts as Liquid, and anything in between is Two-Phase.
                If CDbl(Label11.Text) > 0.999999 Then
                    Label4.Text = "Vapor"
                ElseIf CDbl(Label11.Text) < 0.000001 Then
                    Label4.Text = "Liquid"
                Else : Label4.Text = "Two-Phase"
                End If
            Else
                If (Not (Label11.Text.Equals(""))) Then
                    Label11.Text = ""
                End If
                ' Phase text is cleared along with x0 so a stale phase is never shown beside an
                ' empty fraction.
                If (Not (Label4.Text.Equals(""))) Then
                    Label4.Text = ""
                End If
            End If
            'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Label22.Text = DynamicsShared.VBUtils_class.FormatAsString(.Q.Value(cboQuom.Text), "#0.000")
            'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Label19.Text = DynamicsShared.VBUtils_class.FormatAsString(.T.Value(cboTuom.Text), "#0.00")
            'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Label18.Text = DynamicsShared.VBUtils_class.FormatAsString(.p.Value(cboPuom.Text), "#0.000")
            'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Label34.Text = DynamicsShared.VBUtils_class.FormatAsString(.Mass_l.Value(cboMassuom.Text), "#0.000")
            'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Label15.Text = .disengagement.Value("CurrentUnits")
            ' Without a valid swelled volume DrawRec gets 0, which it raises to the liquid volume,
            ' so the coral band shrinks to its 1-pixel minimum.
            If .V_Swell.IsAlgebraicVariable Or .V_Swell.IsStateVariable Then
                'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                DrawRec(.Vl.Value(), .V_Swell.Value())

            Else

                'UPGRADE_WARNING: Couldn't resolve default property of object .Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'

                DrawRec(.Vl.Value(), 0)

            End If

        End With

        ' Restart happens here rather than via AutoReset so ticks never queue while the previous
        ' pass is still running.
        Timer1.Start()

    End Sub

	Private Sub UserControl_Initialize()
		Dim blGetClsId As Object

		blGetClsId = True

	End Sub

	''' <summary>
	''' Only the stored context object is restored; the base ControlContext is not touched here.
	''' </summary>
	Private Sub UserControl_ReadProperties(ByRef PropBag As Object)

		m_controlcontext = PropBag.ReadProperty("ControlContext", Nothing)

	End Sub

	Private Sub UserControl_WriteProperties(ByRef PropBag As Object)

		PropBag.WriteProperty("ControlContext", m_controlcontext, Nothing)


	End Sub

    ''' <summary>
    ''' Safe to call repeatedly: it re-creates Utils, refills the unit combos, resets the drawing
    ''' cache and restarts polling each time.
    ''' </summary>
    Protected Overrides Sub UserControl_Show()

        ' Exit if No Active Document Loaded

        If ControlContext Is Nothing Then Exit Sub

        ' Exit if the Flowsheet is not loaded

        If ControlContext.GetPath = "" Then Exit Sub

        Utils = New DynamicsShared.VBUtils_class
        Utils.ControlContext = ControlContext

        If Not (blSized) Then

            ' Titles the hosting window with the unit name, using the window handle that Utils
            ' derives from this control's handle.
            DynamicsShared.VBConstants.SetWindowText(Utils.GetOCXWhWnd(CInt(Me.Handle)), "RCSTR Results :" + ControlContext.name)

            blSized = True

        End If

        ' Variables are refreshed before the combos are filled and V is cached, so both use
        ' current values.
        ControlContext.UpdateVariables()

        ' Resets the value labels to black each time the control is shown.
        Label7.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label16.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label18.ForeColor = Color.Black

        With Utils

            .InitCboUOM(cboFuom, ControlContext.g_out_v)

            .InitCboUOM(cboTuom, ControlContext.T)

            .InitCboUOM(cboPuom, ControlContext.p)

            .InitCboUOM(cboQuom, ControlContext.Q)

            .InitCboUOM(ReactorVolumeUnitCombo, ControlContext.V)

            .InitCboUOM(SwelledVolumeUnitCombo, ControlContext.V_Swell)

            .InitCboUOM(LiquidVolumeUnitCombo, ControlContext.Vl)

            .InitCboUOM(cboMassuom, ControlContext.Mass_l)

            ' Later ticks do not re-read V, so the picture keeps this total until Show runs again.
            V = ControlContext.V.Value()

        End With

        ' Cache keys are set to -1, so the next DrawRec recomputes both heights unless a volume
        ' lies within 0.0001 of -1.
        shape1_tag = -1

        shape3_tag = -1

        If ControlContext.V_Swell.IsAlgebraicVariable Or ControlContext.V_Swell.IsStateVariable Then

            DrawRec(ControlContext.Vl.Value(), ControlContext.V_Swell.Value())

        Else

            DrawRec(ControlContext.Vl.Value(), 0)

        End If

        ' Sets the default number format on Utils; the tick handler passes its own format strings
        ' to FormatAsString.
        Utils.numform = "#0.0######"

        Timer1.Start()

    End Sub
    ''' <summary>
    ''' Draws a vessel outline with a blue liquid bar and a coral swelled bar stacked on top.
    ''' Example: height 120 gives 100 usable pixels. With V=10, Vl=4 and V_Swell=6, blue =
    ''' Int(100*4/10) = 40, coral = Int(100*6/10) - 40 = 20. Blue fills y 80 to 120 and coral fills
    ''' y 60 to 80.
    ''' </summary>
    Private Sub DrawRec(ByVal Vl As Double, ByVal V_Swell As Double)
        Dim bmp As Bitmap
        Dim g As Graphics
        Dim p, p2 As New Point
        Dim thisPen As New Pen(Color.Black, 4)
        Dim Htd As Double
        ' The old image is detached from the picture box before it is disposed, so the box never
        ' holds a disposed bitmap.
        Dim lastImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        If lastImage IsNot Nothing Then lastImage.Dispose()

        bmp = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        g = Graphics.FromImage(bmp)

        ' Clamps so that Vl <= V_Swell <= V. The bars therefore stay inside the outline, and coral
        ' is never a negative height.
        If Vl > V Then Vl = V
        If V_Swell < Vl Then V_Swell = Vl
        If V_Swell > V Then V_Swell = V

        g.Clear(SystemColors.Control)

        ' The outline starts 20 pixels down, leaving room for the stem drawn at the top centre.
        g.DrawRectangle(thisPen, 0, 20, PictureBox1.Width, PictureBox1.Height - 20)

        ' Heights are cached and only recomputed when a volume moves by more than 0.0001 since the
        ' last computation.
        Dim Diff1 As Double = System.Math.Abs(shape1_tag - Vl)
        If Diff1 > 0.0001 Then
            Htd = Int(((PictureBox1.Height - 20) * Vl) / V)
            ' A bar is never thinner than 1 pixel, so an empty level still shows a sliver.
            If Htd > 1 Then
                shape1_height = CSng(Htd)
            Else
                shape1_height = 1
            End If
            shape1_tag = Vl
        End If

        ' Diff1 is added because the coral height is measured from the top of the blue bar, so a
        ' change in Vl alone must also recompute it.
        If System.Math.Abs(shape3_tag - V_Swell) + Diff1 > 0.0001 Then
            ' After the clamps above V_Swell cannot exceed V, so only this first branch runs in
            ' practice.
            If V_Swell <= V Then
                Htd = Int(((PictureBox1.Height - 20) * V_Swell) / V) - shape1_height
                shape3_tag = V_Swell
            Else
                Htd = PictureBox1.Height - 20 - shape1_height
                shape3_tag = V
            End If
            If Htd > 1 Then
                shape3_height = CSng(Htd)
            Else
                shape3_height = 1
            End If
        End If

        ' Bars are inset 2 pixels on each side and anchored at the bottom edge; coral sits
        ' directly above blue.
        g.FillRectangle(Brushes.Blue, CSng(2), CSng(PictureBox1.Height) - shape1_height, CSng(PictureBox1.Width - 4), shape1_height)
        g.FillRectangle(Brushes.Coral, CSng(2), CSng(PictureBox1.Height) - shape1_height - shape3_height, CSng(PictureBox1.Width - 4), shape3_height)
        ' Vertical stem from the top edge down to the outline, centred horizontally.
        p.X = CInt(PictureBox1.Width / 2)
        p.Y = 20
        p2.X = CInt(PictureBox1.Width / 2)
        p2.Y = 0
        g.DrawLine(thisPen, p.X, p.Y, p2.X, p2.Y)
        g.Dispose()
        thisPen.Dispose()
        PictureBox1.Image = bmp
    End Sub

    ''' <summary>
    ''' Any visibility change disables polling, including becoming visible; UserControl_Show is what
    ''' restarts it.
    ''' </summary>
    Private Sub RCSTRRes_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        Timer1.Enabled = False

    End Sub

    ''' <summary>
    ''' While a unit list is open the timer is stopped, so no tick reads the combo text
    ''' mid-selection. Closing the list restarts it. Each combo below follows the same pattern.
    ''' </summary>
    Private Sub cboFuom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFuom.DropDown
        Timer1.Stop()
    End Sub
    Private Sub cboFuom_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFuom.DropDownClosed
        Timer1.Start()
    End Sub
    Private Sub cboVuom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReactorVolumeUnitCombo.DropDown
        Timer1.Stop()
    End Sub
    Private Sub cboVuom_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReactorVolumeUnitCombo.DropDownClosed
        Timer1.Start()
    End Sub
    Private Sub cboVswelluom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwelledVolumeUnitCombo.DropDown
        Timer1.Stop()
    End Sub
    Private Sub cboVswelluom_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwelledVolumeUnitCombo.DropDownClosed
        Timer1.Start()
    End Sub
    Private Sub cboVluom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles LiquidVolumeUnitCombo.DropDown
        Timer1.Stop()
    End Sub
    Private Sub cboVluom_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles LiquidVolumeUnitCombo.DropDownClosed
        Timer1.Start()
    End Sub
    Private Sub cboMassuom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMassuom.DropDown
        Timer1.Stop()
    End Sub
    Private Sub cboMassuom_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMassuom.DropDownClosed
        Timer1.Start()
    End Sub
    Private Sub cboTuom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTuom.DropDown
        Timer1.Stop()
    End Sub
    Private Sub cboTuom_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTuom.DropDownClosed
        Timer1.Start()
    End Sub
    Private Sub cboPuom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPuom.DropDown
        Timer1.Stop()
    End Sub
    Private Sub cboPuom_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPuom.DropDownClosed
        Timer1.Start()
    End Sub
    Private Sub cboQuom_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQuom.DropDown
        Timer1.Stop()
    End Sub
    Private Sub cboQuom_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQuom.DropDownClosed
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Tags hold the volumes the cached heights were computed for; heights are in pixels and
    ''' persist between DrawRec calls.
    ''' </summary>
    Dim shape1_tag, shape3_tag As Double
    Dim shape1_height, shape3_height As Single
End Class

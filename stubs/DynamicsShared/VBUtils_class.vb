' Stand-in for the maker's shared library (DynamicsShared), which is not to be had: the helpers
' the forms call to fill combos and to read, check and store typed numbers. Variables are the
' host's objects, reached by late binding: value / Value(units), Units, ValidValues, UnitList.
Public Class VBUtils_class
    Private Const CurrentUnits As String = "CurrentUnits"

    Public ControlContext As Object
    Public MyTab As TabControl
    Public IsTabbed As Boolean
    Public Editing As Boolean

    Public Property compset As Object
        Get
            Return Utils.compset
        End Get
        Set(ByVal value As Object)
            Utils.compset = value
        End Set
    End Property

    Public Property numform As String
        Get
            Return Utils.numform
        End Get
        Set(ByVal value As String)
            Utils.numform = value
        End Set
    End Property

    Public Shared Function FormatAsString(ByVal value As Object, ByVal fmt As String) As String
        Return Format(CDbl(value), fmt)
    End Function

    Public Shared Function ADMsgBox(ByVal prompt As String, ByVal style As MsgBoxStyle, Optional ByVal title As Object = Nothing) As MsgBoxResult
        If title Is Nothing Then title = "LorraBex"
        Return MsgBox(prompt, style, title)
    End Function

    ''' <summary>Runs a call on the host's objects; False when it throws.</summary>
    Public Shared Function TryComOper(ByVal oper As Action, ByVal retries As Integer) As Boolean
        Try
            oper()
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>The window handle of the form that holds the control.</summary>
    Public Function GetOCXWhWnd(ByVal hWnd As IntPtr) As Integer
        Dim ctl As Control = Control.FromHandle(hWnd)
        If ctl IsNot Nothing AndAlso ctl.TopLevelControl IsNot Nothing Then ctl = ctl.TopLevelControl
        If ctl Is Nothing Then Return hWnd.ToInt32
        Return ctl.Handle.ToInt32
    End Function

    Public Function GetOCXWhWnd(ByVal hWnd As Integer) As Integer
        Return GetOCXWhWnd(New IntPtr(hWnd))
    End Function

    ''' <summary>"", "CurrentUnits" or "Current Units": the variable's own units.</summary>
    Private Shared Function IsCurrent(ByVal units As String) As Boolean
        Return units = "" OrElse String.Equals(units.Replace(" ", ""), CurrentUnits, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function ReadValue(ByVal var As Object, ByVal units As String) As Object
        If IsCurrent(units) Then Return var.value
        Return var.Value(units)
    End Function

    ''' <summary>Stores a typed number in the variable, in the given units.</summary>
    Private Shared Sub StoreValue(ByVal var As Object, ByVal units As String, ByVal text As String)
        If IsCurrent(units) Then
            var.value = CDbl(text)
        Else
            var.Value(units) = CDbl(text)
        End If
    End Sub

    ''' <summary>Fills the combo with the variable's allowed values and selects its value.</summary>
    Public Sub InitCbo(ByVal cbo As ComboBox, ByVal var As Object)
        FillCbo(cbo, var.ValidValues, CStr(var.value))
    End Sub

    ''' <summary>Fills the combo with the units of the variable's quantity and selects its units.</summary>
    Public Sub InitCboUOM(ByVal cbo As ComboBox, ByVal var As Object)
        FillCbo(cbo, var.UnitList, CStr(var.Units))
    End Sub

    Private Sub FillCbo(ByVal cbo As ComboBox, ByVal items As Object, ByVal selected As String)
        cbo.Items.Clear()
        For Each item As Object In items
            cbo.Items.Add(CStr(item))
        Next
        SetCboText(cbo, selected)
    End Sub

    ''' <summary>Selects the item with this text (raising SelectedIndexChanged); a text not in the
    ''' list is shown as it is.</summary>
    Public Sub SetCboText(ByVal cbo As ComboBox, ByVal text As String)
        Dim i As Integer = cbo.FindStringExact(text)
        If i >= 0 Then
            cbo.SelectedIndex = i
        Else
            cbo.Text = text
        End If
    End Sub

    Public Sub GrayOut(ByVal ctl As Control, ByVal gray As Boolean)
        ctl.Enabled = Not gray
    End Sub

    ''' <summary>Refuses keys that cannot be part of a number; Enter stores the text.</summary>
    Public Sub Numbox_key(ByVal txt As TextBox, ByVal var As Object, ByVal e As KeyPressEventArgs, ByVal units As String)
        If e.KeyChar = ChrW(13) Then
            Numbox_CheckandSet(txt, var, units)
            e.Handled = True
        ElseIf Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse "+-.eE".Contains(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>Stores a typed number in the given units and shows the stored value; any other
    ''' text is replaced by the stored value.</summary>
    Public Sub Numbox_CheckandSet(ByVal txt As TextBox, ByVal var As Object, ByVal units As String)
        If IsNumeric(txt.Text) Then StoreValue(var, units, txt.Text)
        txt.Text = FormatAsString(ReadValue(var, units), numform)
    End Sub

    ''' <summary>Refuses keys that cannot be part of a whole number; Enter stores the text.</summary>
    Public Sub Intbox_key(ByVal txt As TextBox, ByVal var As Object, ByVal e As KeyPressEventArgs)
        If e.KeyChar = ChrW(13) Then
            Intbox_CheckandSet(txt, var)
            e.Handled = True
        ElseIf Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Public Sub Intbox_CheckandSet(ByVal txt As TextBox, ByVal var As Object)
        Dim n As Integer
        If Integer.TryParse(txt.Text, n) Then var.value = n
        txt.Text = CStr(CInt(var.value))
    End Sub
End Class

Imports System.Reflection

''' <summary>A fixture over one form opened alone on a copy of a shipped block, as the host opens it
''' by its ProgId; the form is shown before each test and closed after it.</summary>
Public MustInherit Class FormTests
    Private ReadOnly progId As String
    Private ReadOnly blockFile As String

    Protected win As Form
    Protected blk As Object
    Protected frm As Object

    Protected Sub New(ByVal progId As String, ByVal blockFile As String)
        Me.progId = progId
        Me.blockFile = blockFile
    End Sub

    <SetUp>
    Public Sub OpenForm()
        win = TestHost.Open(progId, blockFile, blk)
        frm = TestHost.Ctl(win)
    End Sub

    ''' <summary>Opens the form again on a copy of its block file whose text edit changes: a block
    ''' saved otherwise.</summary>
    Protected Sub Reopen(ByVal edit As Func(Of String, String))
        CloseForm()
        win = TestHost.Open(progId, blockFile, blk, edit)
        frm = TestHost.Ctl(win)
    End Sub

    ''' <summary>A block file's text with every mole fraction z at 0: a case with no composition
    ''' yet.</summary>
    Protected Shared Function NoComposition(ByVal blockText As String) As String
        Return Text.RegularExpressions.Regex.Replace(blockText, "(?m)^z\((\w+)\) = [\d.]+", "z($1) = 0")
    End Function

    ''' <summary>Closes the window, unless the test closed it itself and set win to Nothing.</summary>
    <TearDown>
    Public Sub CloseForm()
        If win IsNot Nothing AndAlso Not win.IsDisposed Then win.Close()
    End Sub

    Protected Function F(ByVal name As String) As Object
        Return TestHost.Field(frm, name)
    End Function

    ''' <summary>Chooses a combo's item by its text, as the user does.</summary>
    Protected Sub Pick(ByVal combo As String, ByVal text As String)
        F(combo).SelectedIndex = F(combo).FindStringExact(text)
        TestHost.Pump()
        Assert.AreEqual(text, F(combo).Text, combo)
    End Sub

    ''' <summary>A click as the user makes it (for handlers of Click).</summary>
    Protected Sub Click(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, {EventArgs.Empty})
        TestHost.Pump()
    End Sub

    ''' <summary>A double click on the form's frame loads it again from the block.</summary>
    Protected Sub Reload()
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(F("FrmMain"), {EventArgs.Empty})
        TestHost.Pump()
    End Sub

    ''' <summary>Edits a grid cell as the user does: enters edit mode, types, and ends the edit with a
    ''' key (Enter or Escape) pressed in the grid.</summary>
    Protected Sub EditCell(ByVal grid As String, ByVal row As Integer, ByVal col As Integer, ByVal text As String, ByVal key As Keys)
        Dim g As Object = F(grid)
        g.ActiveCell = g.Rows(row).Cells(col)
        Assert.IsTrue(g.EnterEditMode())
        CType(g, Control).Controls.OfType(Of DataGridView)().First().EditingControl.Text = text
        g.GetType().GetMethod("ProcessKeyFromView", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(g, {key})
        TestHost.Pump()
    End Sub

    Protected Function Cell(ByVal grid As String, ByVal row As Integer, ByVal col As Integer) As String
        Return CStr(F(grid).Rows(row).Cells(col).Value)
    End Function

    ''' <summary>The texts of a list's or combo's items.</summary>
    Protected Function Items(ByVal list As String) As String()
        Dim c As Object = F(list)
        Return CType(c.Items, IEnumerable).Cast(Of Object).Select(Function(o) CStr(o)).ToArray()
    End Function

    ''' <summary>The texts of a tab control's shown pages, joined by the separator.</summary>
    Protected Function Tabs(ByVal tab As String, Optional ByVal separator As String = ",") As String
        Return String.Join(separator, CType(F(tab), TabControl).TabPages.Cast(Of TabPage).Select(Function(p) p.Text.Trim()))
    End Function
End Class

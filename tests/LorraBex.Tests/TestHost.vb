Imports System.IO
Imports Simulator

''' <summary>Opens a form the way the host does (Simulator.Program.Open: CreateObject by ProgId,
''' ControlContext set to a block read from a copy of a shipped block file), and closes the modal
''' boxes a test reaches.</summary>
Public Module TestHost
    ''' <summary>A fresh copy of a shipped block file, so a test may change it; edit, where given,
    ''' changes the copy's text.</summary>
    Public Function CopyBlock(ByVal blockFile As String, Optional ByVal edit As Func(Of String, String) = Nothing) As String
        Dim copy As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & "_" & blockFile)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "blocks", blockFile), copy)
        If edit IsNot Nothing Then File.WriteAllText(copy, edit(File.ReadAllText(copy)))
        Return copy
    End Function

    ''' <summary>Shows the form of this ProgId on a copy of the block file.</summary>
    Public Function Open(ByVal progId As String, ByVal blockFile As String, ByRef blk As Object, Optional ByVal edit As Func(Of String, String) = Nothing) As Form
        blk = Block.Load(CopyBlock(blockFile, edit))
        Dim win As Form = Program.Open(progId, blk)
        win.Show()
        Pump()
        Return win
    End Function

    ''' <summary>The form inside a host window.</summary>
    Public Function Ctl(ByVal win As Form) As Object
        Return win.Controls(0)
    End Function

    ''' <summary>A control of the form by its field name (the designer's Friend fields).</summary>
    Public Function Field(ByVal form As Object, ByVal name As String) As Object
        Dim t As Type = form.GetType()
        Do While t IsNot Nothing
            Dim f = t.GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.IgnoreCase)
            If f IsNot Nothing Then Return f.GetValue(form)
            Dim p = t.GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return p.GetValue(form, Nothing)
            t = t.BaseType
        Loop
        Throw New MissingFieldException(form.GetType().Name, name)
    End Function

    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Types text into a box as a user does: each key through KeyPress, then focus leaves.</summary>
    Public Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.Text = ""
        For Each c As Char In text
            Dim e As New KeyPressEventArgs(c)
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {e})
            If Not e.Handled Then box.SelectedText = c
        Next
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {EventArgs.Empty})
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {EventArgs.Empty})
        Pump()
    End Sub

    ''' <summary>Runs an action that opens modal boxes, closing each as it comes; returns their
    ''' titles and texts.</summary>
    Public Function CloseModals(ByVal action As Action, Optional ByVal answer As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 200}
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not before.Contains(f) AndAlso f.Visible AndAlso f.Modal Then
                                           seen.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                           Dim box = f.Controls.OfType(Of TextBox).FirstOrDefault()
                                           If answer IsNot Nothing AndAlso box IsNot Nothing Then
                                               box.Text = answer
                                               If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.DialogResult = DialogResult.OK
                                           Else
                                               f.Close()
                                           End If
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function
End Module

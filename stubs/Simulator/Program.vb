' Stand-in for the process simulator's start: `Simulator.exe <ProgId> <block file>` creates the form
' by its ProgId as the host does, hands it the block as ControlContext, and shows it in a window.
Public Module Program
    <STAThread>
    Public Function Main(ByVal args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: Simulator.exe <ProgId> <block file>")
            Return 2
        End If
        Application.Run(Open(args(0), Block.Load(args(1))))
        Return 0
    End Function

    ''' <summary>Puts the form of this ProgId, on this block, in a host window; closing the window
    ''' calls the form's UserShutdownControl where it has one.</summary>
    Public Function Open(ByVal progId As String, ByVal blk As Block) As Form
        Dim ctl As Control = CreateObject(progId)
        Dim win As New Form With {.Text = progId, .ClientSize = ctl.Size}
        ctl.Dock = DockStyle.Fill
        win.Controls.Add(ctl)
        CObj(ctl).ControlContext = blk
        AddHandler win.FormClosing, Sub()
                                        Try
                                            CObj(ctl).UserShutdownControl()
                                        Catch ex As MissingMemberException
                                        End Try
                                    End Sub
        Return win
    End Function
End Module

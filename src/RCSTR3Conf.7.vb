Option Strict Off
Option Explicit On
Imports System.Math
Imports System.Windows

Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

#Region "Main code"

    Private Sub SetBasisOptions()
        ' Saved before Clear, which drops the current selection, so the earlier choice can be
        ' restored.
        Dim CurSelected As String = _cboinitbasis_1.Text
        _cboinitbasis_1.Items.Clear()
        _cboinitbasis_1.Items.Add("Fraction")
        ' Holdup is offered only while all four target boxes are unchecked.
        If Chktmass.Checked = False And chktmoles.Checked = False And VolumeSpecCheck.Checked = False And chkadspec.Checked = False Then
            _cboinitbasis_1.Items.Add("Holdup")
            If CurSelected <> "" Then _cboinitbasis_1.Text = CurSelected
        Else
            ' Fraction is then the only item left.
            _cboinitbasis_1.Text = "Fraction"
        End If
    End Sub
#End Region
End Class

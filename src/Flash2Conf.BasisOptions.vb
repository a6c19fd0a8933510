' Rebuilds the initial-basis choices in one combo box, offering Holdup only when none of four
' checkboxes is checked and otherwise forcing Fraction.
Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    Private Sub SetBasisOptions()

        Dim PrevState As String
        ' Read before Items.Clear so that the earlier choice can be put back.
        PrevState = _cboinitbasis_1.Text

        'Mole fraction liquid holdup
        _cboinitbasis_1.Items.Clear()
        _cboinitbasis_1.Items.Add("Fraction")

        If Chktmass.Checked = False And chktmoles.Checked = False And Chkvlspec.Checked = False And chkadspec.Checked = False Then
            'Liquid holdup
            _cboinitbasis_1.Items.Add("Holdup")
            If PrevState = "" Then
            Else
                _cboinitbasis_1.Text = PrevState
            End If
        Else
            ' Holdup is not offered here, so an earlier Holdup choice must not remain.
            _cboinitbasis_1.Text = "Fraction"
        End If

    End Sub
End Class

' Partial user control whose constructor builds the designer-made controls and whose Dispose
' override frees the designer's component container before the base class cleans up; it also holds
' two helper objects, two collections, two Infragistics data sources and three flags that start
' True.
Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    'Required by the Windows Form Designer

    Private Form_User As DynamicsShared.Kinetics_User = New DynamicsShared.Kinetics_User()
    Private Utils As DynamicsShared.VBUtils_class = New DynamicsShared.VBUtils_class()

    Private RxnCfgInstances As New Collection
    Private RxnCfgContainers As New Collection
    Private ultraDataSource2 As Infragistics.Win.UltraWinDataSource.UltraDataSource = New Infragistics.Win.UltraWinDataSource.UltraDataSource()
    Private ultraDataSource As Infragistics.Win.UltraWinDataSource.UltraDataSource = New Infragistics.Win.UltraWinDataSource.UltraDataSource()

    Private _saveChangeforUltraGrid1 As Boolean = True
    Private _saveChange As Boolean = True
    Private _saveChangeforGridReaction As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when disposing is True, and the Nothing check covers a
            ' container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base cleanup still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

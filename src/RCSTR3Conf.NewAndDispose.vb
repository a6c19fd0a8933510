' Constructs and disposes the control: New builds the designer components, and Dispose frees them
' before the base class cleans up. The fields pair two data sources with save flags that start
' True.
Imports DynamicsShared
Imports Infragistics.Win.UltraWinDataSource

Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

    'Required by the Windows Form Designer

    Private Form_User As New Kinetics_User
    Private Utils As New VBUtils_class

    Private RxnCfgInstances As New Collection
    Private RxnCfgContainers As New Collection

    Private ultraDataSource As New UltraDataSource()
    Private _saveChange As Boolean = True

    Private ultraDataSource2 As New UltraDataSource()
    Private _saveChangeforGridReaction As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally, so base cleanup still happens if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

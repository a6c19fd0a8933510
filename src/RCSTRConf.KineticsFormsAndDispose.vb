' Creates one each of the three kinetics forms, a helper, a data source and two flags per control
' instance, and on disposal releases the designer components before the base control.
Imports DynamicsShared
Imports Infragistics.Win.UltraWinDataSource

Partial Public Class RCSTRConf
   Inherits DynamicsShared.UserControlBase

#Region "Blocks Variables"
   Private Form_PowerLaw As New Kinetics_PowerLaw
   Private Form_LHHW As New Kinetics_LHHW
   Private Form_User As New Kinetics_User
   Private Utils As New VBUtils_class
#End Region

   Private HasConnStrm As Boolean = False

#Region "Block Call"

   Private ultraDataSource As New UltraDataSource
   Private _saveChange As Boolean = True

#End Region


#Region "Disposer"
   <System.Diagnostics.DebuggerNonUserCode()>
   Protected Overrides Sub Dispose(disposing As Boolean)
      Try
         If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
         End If
      Finally
         ' Sitting in Finally, the base disposal still runs even if releasing the components
         ' throws.
         MyBase.Dispose(disposing)
      End Try
   End Sub
#End Region

End Class

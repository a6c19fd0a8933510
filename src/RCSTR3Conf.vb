' Designer part of a user control carrying a COM ProgId; it hosts a FireConf child control and
' holds private item, index, row and column state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
<Global.System.Runtime.InteropServices.ProgId("LorraBex38_0.RCSTR3Conf")>
Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause bind to this child's events.
    ''' </summary>
    Friend WithEvents FireConf1 As FireConf

    Private m_controlcontext As Object
    Private blSized As Boolean
    Private comp As Object
    Private Dcompobj As Object
    Private acompobj As Object

    Private outphasevar As Object
    Private outphasevf As Object
    Private outphasebeta As Object
    Private outphase As String

    ''' <summary>
    ''' With no As clause, this field is typed Object.
    ''' </summary>
    Private _currentItem
    Private _selectedIndex As Short
    Private _itemIndex As Short
    ''' <summary>
    ''' The As clause applies to both names, so each is an Integer.
    ''' </summary>
    Private gRow, gCol As Integer
    Private gVar As String
    Private _gridTime As Double
    Private ininumform As String
    Private LastRow As Short
    Private OutOfCell As Boolean
    Private UpDownArrow As Boolean

    Private boolInitForm As Boolean
    Public HoldupGrid As System.Windows.Forms.DataGrid

End Class

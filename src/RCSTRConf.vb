#Region "Imports statements"
Imports Infragistics.Win.UltraWinDataSource

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.Runtime.InteropServices.ProgId("LorraBex38_0.RCSTRConf")> _
Partial Public Class RCSTRConf
    Inherits DynamicsShared.UserControlBase

#Region "Designer Stuff"

    'Required by the Control Add-in Wizard
    Private components As System.ComponentModel.IContainer

#End Region

#Region "Event Handlers"

    'Bug#4694 changes - Start
    '''<summary>
    ''' Raised when settings of a control has to be changed as per the context of the parent module.
    ''' </summary>
    Public Event ControlContextChange As ControlContextChangeEventHandler

    ''' <summary>
    ''' Typed Object, so every member call on the stored context is late bound and is checked only
    ''' at run time. It holds Nothing until assigned.
    ''' </summary>
    Private m_controlcontext As Object
    'Bug#4694 changes - End
    Private blSized As Boolean
#End Region

#Region "Variable declarations"
    ''' <summary>
    ''' These Object fields are late bound, so a misspelt member still compiles and fails only when
    ''' that line runs.
    ''' </summary>
    Dim comp As Object
    Dim Dcompobj As Object
    Dim acompobj As Object
    Dim outphasevar As Object
    Dim outphasevf As Object
    Dim outphasebeta As Object
    ''' <summary>
    ''' A String field starts as Nothing. The VB = operator treats Nothing and an empty string as
    ''' equal, but calling a member such as Length on it throws NullReferenceException.
    ''' </summary>
    Dim outphase As String
    Dim ActiveSelection As Object
    'BUG #3212 CHANGES START
    Dim SelectedColumnIndex As Short
    ''' <summary>
    ''' Short holds only -32768 to 32767, so assigning a larger Integer index, such as 40000, throws
    ''' OverflowException when integer overflow checks are on.
    ''' </summary>
    Dim SelectedRowIndex As Short
    ''' <summary>
    ''' These are Integer while the selected indexes above are Short, so copying a value from here
    ''' into those fields narrows it and is bound by the Short range.
    ''' </summary>
    Dim gRow As Integer
    Dim gCol As Integer
    Dim gVar As String
    Dim GridTime As Double
    Dim ininumform As String
    Dim IniVar As Object
    'BUG #3212 CHANGES END
    Dim LastRow As Short
    ''' <summary>
    ''' Public, unlike the other fields, so code outside this control can read or replace the grid
    ''' held here.
    ''' </summary>
    Public HoldupGrid As System.Windows.Forms.DataGrid
    Dim ReacObject As Object
#End Region

End Class

' Declares only the state of a partial user control that carries a COM ProgId attribute: a
' context-change event with an untyped backing field, scratch fields of mixed types, and a public
' data grid.
Imports DynamicsShared
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.Runtime.InteropServices.ProgId("LorraBex38_0.Flash2Conf")> _
Partial Public Class Flash2Conf
    Inherits UserControlBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Control Context Consumer Code"
    Public Event ControlContextChange As ControlContextChangeEventHandler 'Change in Control Context
    ''' <summary>
    ''' Typed as Object, so any value stored here is late-bound.
    ''' </summary>
    Private m_controlcontext As Object
#End Region

#Region "ADFlash2HoldupGrid.vb"

#Region " Variables"

    Dim blSized As Boolean 'flag to know whether sized
    Private comp As Object
    Private Dcompobj As Object
    Dim acompobj As Object
    Private outphasevar As Object
    Private outphasevf As Object
    Private outphasebeta As Object
    Private outphase As String
    Private j As Object
    Dim k As Short
    Dim i As Short
    Dim gRow As Integer
    Dim gCol As Integer
    Dim gVar As String
    Dim gTim As Double
    Dim ininumform As String
    Private IniVar As Object
    Dim LastRow As Short
    Dim OutOfCell As Boolean
    Dim UpDownArrow As Boolean
    Dim boolInitForm As Boolean
#End Region

    ''' <summary>
    ''' Declared Public, so code outside the class can read or replace this grid.
    ''' </summary>
    Public HoldupGrid As System.Windows.Forms.DataGrid

#End Region

End Class

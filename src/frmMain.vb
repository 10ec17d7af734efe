' Main form of the program, with event-bound fields for several checkboxes, a range combo box and
' a label, plus a unit-type field that starts at None; its constructor calls InitializeComponent,
' and its Dispose releases the component container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkAutoLinked2 As CheckBox
    Friend WithEvents Label10 As Label
    Friend WithEvents cboRange2 As ComboBox
    Friend WithEvents chkAA2 As CheckBox
    Friend WithEvents chkAreaFire As CheckBox
    Friend WithEvents chkIndirectFire As CheckBox
    Friend WithEvents chkAreaFire2 As CheckBox
    Friend WithEvents chkIndirectFire2 As CheckBox

    ''' <summary>
    ''' Starts as UnitType.None, so no unit type is current when the form is created.
    ''' </summary>
    Private intCurrentUnitTypeID As UnitType = UnitType.None

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the container
        ' throws.
        Try
            ' The container is released only on explicit disposal and only when it has been
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

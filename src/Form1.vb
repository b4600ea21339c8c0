' Declares part of a Windows Forms window class: control fields marked with the designer attribute
' and WithEvents, so methods with a Handles clause can receive their events, followed by a few
' form-level state fields. The two Imports let this class name printing and registry types without
' their namespace prefixes.
Imports System.Drawing.Printing
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields detaches its Handles methods
    ''' from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The column type decides what each cell holds: a check box, a drop-down combo box or free
    ''' text.
    ''' </summary>
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMenuRestIdolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents EvaIgnoreConceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AutoFormationIgnoreConceCheckBox As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' These public integers start at 0 and can be read or changed by any code that holds a
    ''' reference to the form.
    ''' </summary>
    Public ProfTabId As Integer
    Public ProfTabSplit As Integer
    Public ProfTabSplit2 As Integer
    ''' <summary>
    ''' This reference field is Nothing until it is assigned, and it only accepts the combo box
    ''' editing control type.
    ''' </summary>
    Private dataGridViewComboBox As DataGridViewComboBoxEditingControl
    ''' <summary>
    ''' Point is a structure, so this field starts at (0, 0) rather than Nothing.
    ''' </summary>
    Private mouseDownPoint As Point
End Class

' Declares, for a designer-generated partial class built on the DotNetBar Office 2007 form, the
' controls its other partial parts create and wire up: labels, a folder browser dialog, two group
' panels holding line separators, check boxes and font combo boxes, and four more check boxes.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Data.SqlClient
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblMasir As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Declared WithEvents so handlers can attach through Handles clauses; the dialog only appears
    ''' when code calls its ShowDialog method.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' These five declarations mirror, in kind and order, the GroupPanel13 set below.
    ''' </summary>
    Friend WithEvents GroupPanel14 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Line23 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents CheckBoxX12 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Line24 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lstFont12 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents GroupPanel13 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Line21 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents CheckBoxX11 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Line22 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lstFont11 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ChkTel As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ChkName As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ChkBackground As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ChkPortrait As DevComponents.DotNetBar.Controls.CheckBoxX

    ''' <summary>
    ''' Private Boolean that starts as False until code in the class assigns it.
    ''' </summary>
    Private passE As Boolean

End Class

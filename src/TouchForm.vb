Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TouchForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ItemCodeLabel2 As System.Windows.Forms.Label
    Friend WithEvents ItemNameLabel1 As System.Windows.Forms.Label
    Friend WithEvents ItemSalePriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ItemImagePictureBox As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Class-level Dim makes these fields Private, and they are shared with the other part of this
    ''' class. The flag starts as False, so no drag is in progress until it is set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' These coordinates start at 0. They hold meaningful values only while the drag flag is True.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
End Class

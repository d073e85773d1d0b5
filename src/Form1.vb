Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports rtbPrint
Imports System.Threading
Imports Gold__MyMemory_2.workIni

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause for these fields receive their Click and other
    ''' events, and assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Krypton command declared WithEvents, so Handles clauses can bind its events in the same
    ''' way.
    ''' </summary>
    Friend WithEvents KontrolaAktivace As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents AktivaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StavAktivaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReaktivaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VložitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KopírovatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VyjmoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Dim at class level makes these fields Private. The strings start as Nothing and the integers
    ''' start at 0 until code assigns them.
    ''' </summary>
    Dim colorka As String
    Dim cestapoznámky As String
    Dim početzměn As Integer
    Dim cursorposition As Integer
    Dim checkPrint As Integer


    ''' <summary>
    ''' Starts as Nothing, and the Boolean below starts as False.
    ''' </summary>
    Dim stavaktivace As String
    Dim kontrolastavuaktivace As Boolean


End Class

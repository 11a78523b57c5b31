' Declares the controls held by the main form (grid text columns, menu items with separators, a
' colored panel and button, a status label) and a worker thread field. Dispose releases the
' designer's component container and then the base form.
Imports System.Threading
Imports System.Data.SqlClient
Imports System.Resources
Imports System.Diagnostics
Imports PhoenixCtrls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'COMPONENTES de esta ventana
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls with Handles clauses, and Friend opens
    ''' them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents cpathlocal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cenlace As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents csinopsis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents menu_principal As PhoenixCtrls.ColorPanel
    Friend WithEvents cactors2id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cactors2name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cactors2role As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cactors2image As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m1a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m3a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m3b As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m3c As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cbFull As PhoenixCtrls.ColorButton
    Friend WithEvents lnkFull As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' The debugger steps over this method instead of stopping in it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from finalization, so managed components must
            ' not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region
    'VARIABLES GENERALES DE ESTA VENTANA
#Region "VARIABLES GENERALES main"



    ''' <summary>
    ''' Not WithEvents and not in components, so Dispose never touches this thread.
    ''' </summary>
    Private thread_updater As Thread


#End Region


End Class

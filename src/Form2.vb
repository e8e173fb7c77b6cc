Imports System.Web.Services.Protocols
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Report1 As FastReport.Report
    Friend WithEvents EnvironmentSettings2 As FastReport.EnvironmentSettings
    Friend WithEvents АвтоматическоеПрисвоениеМЗСРРФИСтатусаИсключенИзРегистраToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BackgroundWorker3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker4 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Shared proxies: one client per web service serves every Form2 and any other code that uses
    ''' it, so a setting changed on one affects all callers.
    ''' </summary>
    Public Shared WebServiceFEDREG As New localhost2.FEDREG
    Public Shared WebServiceMKB As New localhost4.MKB
    Public Shared WebServicePERSONA As New localhost7.PERSONA
    Public Shared WebServiceTVR As New localhost12.TVR
    Public Shared WebServiceOTKREPLEN As New localhost13.OTKREPLEN
    Public Shared WebServiceD_RIGHT As New localhost14.D_RIGHT
    Public Shared WebServiceUTV As New localhost15.UTV
    Public Shared WebServiceSTATUS_H As New localhost16.STATUS_H

    ''' <summary>
    ''' These shared data objects outlive the form, so values from an earlier opening stay until
    ''' they are overwritten.
    ''' </summary>
    Public Shared FEDREG As New localhost2.FEDREG_KAT1
    Public Shared STATUS_H As New localhost16.STATUS_HISTORY1
    Public Shared LISTUTV As New localhost15.LIST_UTV1

    Public Shared UTV As New localhost15.UTV1
    Public Shared OTKREPLEN As New localhost13.OTKREPLEN1
    Public Shared D_RIGHT As New localhost14.D_RIGHT1


    Public Shared Persona As New localhost7.REGPERSONA1

    Public Shared MONAME As New localhost5.MO_VIAKODMO1

    Public Shared TVR_VIA_LPU As New localhost12.TVR_VIAMCOD1

    Public Shared MKB_VIA_NOZOLOG As New localhost4.MKB_VIANOZOLOG1
    Public Shared MKB_kodmkb As New localhost4.MKB_VIAKODMKB1

    Public Event CellFormatting As System.Windows.Forms.DataGridViewCellFormattingEventHandler

    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)

        ' Re-enables the menu entry on Form1's default instance so the register can be opened
        ' again.
        Form1.РегистрТекущийToolStripMenuItem.Enabled = True
        ' Removes all nodes from the tree when the form closes.
        TreeView1.Nodes.Clear()
    End Sub

End Class

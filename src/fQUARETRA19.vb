Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public bCancel As Boolean = False
    Public SelectedDM As String = "None"
    Public SelectedLM As String = "None"
    Public SelectedLMs As String = "None"
    Public configfile As String = Application.StartupPath & "\resources\configtmh12.cfg"
    Public curEvaluator As String = "None"
    Public curRoadWidth As String = "None"
    Public curcType As String = "None"
    Public sListLinksBMS(0) As String
    Public nListLinksBMS As Integer = 0
    Public sListBridges_2BS(0) As String
    Public nListBridges_2BS As Integer = 0
    Public sListMC_2BS(0) As String
    Public nListMC_2BS As Integer = 0
    Public sListLC_2BS(0) As String
    Public nListLC_2BS As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

' Declares part of a Windows Forms form as a partial class: its radio buttons, check boxes, group
' boxes and labels, plus the fields that hold the form's state. The controls are declared
' WithEvents, so any method in the class with a matching Handles clause is attached to their
' events automatically. Fields declared Public can be read and written by any code that holds the
' form instance. Fields declared with Dim are private to the class.
Imports System.IO
Imports System.IO.Ports
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the same assembly, not only from this
    ''' form.
    ''' </summary>
    Friend WithEvents rbLT2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbLT1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons exclude each other only within the same parent container, so the group box
    ''' that holds each numbered set decides which choices are exclusive.
    ''' </summary>
    Friend WithEvents rbEP3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbEP2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbEP1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents rbGD3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGD2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbGD1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents rbMS4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMS3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMS2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMS1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents rbMQ5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMQ4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMQ3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMQ2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMQ1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Check boxes are independent of each other, unlike the radio buttons, so any combination of
    ''' them can be checked at the same time.
    ''' </summary>
    Friend WithEvents cbMQ4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbMQ1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbMQ2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbMQ3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents rbDS5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbDS4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbDS3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbDS2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbDS1 As System.Windows.Forms.RadioButton
    Friend WithEvents cbDS1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDS4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDS3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDS2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cbTY5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbTY6 As System.Windows.Forms.CheckBox
    Friend WithEvents cbTY3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbTY4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbRQ7 As System.Windows.Forms.CheckBox
    Friend WithEvents cbRQ6 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Dim at class level gives a Private field, so begincap and incvalue are visible only inside
    ''' this class.
    ''' </summary>
    Dim begincap As Boolean
    Dim incvalue As Double

    Dim wattereeniSDielogitech As Integer
    Dim wstate As String

    ''' <summary>
    ''' In Visual Basic, Long is a 64-bit integer and Integer is 32-bit, so nstation, nstation10 and
    ''' nnn have a wider range than pfunction and pbutton.
    ''' </summary>
    Public nstation As Long
    Public nstation10 As Long
    Public pfunction As Integer
    Public pbutton As Integer
    Public nnn As Long

    Public fileslist As Boolean

    Public strbuf As String
    Public ggastring As String
    Public strbuflen As Long

    Public p1 As Integer
    Public p2 As Integer

    ''' <summary>
    ''' Each value has an old-prefixed partner of the same Double type, so the form can keep the
    ''' previous reading next to the current one.
    ''' </summary>
    Public oldlat As Double
    Public lat As Double
    Public oldlon As Double
    Public lon As Double
    Public oldgtime As Double
    Public gtime As Double
    Public oldelev As Double
    Public elev As Double
    Public afstand As Double

    Public nlarge As Long

    Dim fRoadList As String

    ''' <summary>
    ''' assessor, roadwidth and shoulderwidth are held as String, so any numeric use needs an
    ''' explicit conversion.
    ''' </summary>
    Public assessor As String
    Public roadwidth As String
    Public shoulderwidth As String

    Public hdid As String
    Public rVCI As Double
    Public regtekm As String

    ''' <summary>
    ''' These private String fields start as Nothing until they are assigned, so code that reads
    ''' them should expect null.
    ''' </summary>
    Dim tMQuality As String
    Dim tMSize As String
    Dim tGrading As String
    Dim tEPI As String
    Dim tLThickness As String
    Dim tESubgrade As String
    Dim tSQuality As String
    Dim tMQProblem As String
    Dim tSQProblem As String
    Dim tTrafficibility As String
    Dim tSafety As String
    Dim tDrainageOn As String
    Dim tDrainageSide As String
    Dim tTYProblem As String
    Dim tAProblem As String
    Dim tSAProblem As String
    Dim tDOProblem As String
    Dim tDSProblem As String

End Class

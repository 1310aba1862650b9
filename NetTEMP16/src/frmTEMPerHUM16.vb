Imports System.Net.Mail
Imports System.IO.Ports.SerialPort
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTEMPerHUM16
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the controls of a Windows Forms window: labels, text boxes and check boxes in an A
    ''' set and a B set with matching names. Each set has text boxes for hum, min, max and avg, two
    ''' curve labels, and eight check boxes numbered 01 to 08. Each control is declared Friend
    ''' WithEvents, so code in the same assembly can reach it and methods with a Handles clause can
    ''' take its events.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents labHUMmin As System.Windows.Forms.Label
    Friend WithEvents labAHUMmax As System.Windows.Forms.Label
    Friend WithEvents labAHUMhum As System.Windows.Forms.Label
    Friend WithEvents labBHUMavg As System.Windows.Forms.Label
    Friend WithEvents labBHUMmin As System.Windows.Forms.Label
    Friend WithEvents labBHUMmax As System.Windows.Forms.Label
    Friend WithEvents labBHUMhum As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these fields does not decide where a control sits on screen or its tab order.
    ''' Both come from each control's own properties, so reordering these lines changes nothing
    ''' visible.
    ''' </summary>
    Friend WithEvents txtBHUMavg As System.Windows.Forms.TextBox
    Friend WithEvents txtBHUMmin As System.Windows.Forms.TextBox
    Friend WithEvents txtBHUMmax As System.Windows.Forms.TextBox
    Friend WithEvents txtBHUMhum As System.Windows.Forms.TextBox
    Friend WithEvents txtAHUMmin As System.Windows.Forms.TextBox
    Friend WithEvents txtAHUMavg As System.Windows.Forms.TextBox
    Friend WithEvents txtAHUMmax As System.Windows.Forms.TextBox
    Friend WithEvents txtAHUMhum As System.Windows.Forms.TextBox
    Friend WithEvents labBCurveHUM As System.Windows.Forms.Label
    Friend WithEvents labBCurveTEMP As System.Windows.Forms.Label
    Friend WithEvents chbB08Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbB07Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbB01Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbB06Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbB02Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbB05Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbB03Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbB04Hum As System.Windows.Forms.CheckBox
    Friend WithEvents labACurveHUM As System.Windows.Forms.Label
    Friend WithEvents labACurveTEMP As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new control to one of these WithEvents fields detaches Handles-clause handlers
    ''' from the old control and attaches them to the new one, so swapping a control at run time
    ''' keeps its event wiring.
    ''' </summary>
    Friend WithEvents chbA08Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbA07Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbA06Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbA05Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbA04Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbA03Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbA02Hum As System.Windows.Forms.CheckBox
    Friend WithEvents chbA01Hum As System.Windows.Forms.CheckBox

    'INTERNAL Variables





    ''' <summary>
    ''' A Long holds up to 9,223,372,036,854,775,807. At one increment per second it would take
    ''' about 2.9e11 years to overflow.
    ''' </summary>
    Dim ListNo As Long



End Class

' A form that reads power, voltage, tolerance, cable and temperature inputs into shared values and
' shows the resulting minimum and maximum distances in feet and metres. Loading the form and the
' Go button both run GetData and then EvalData, so the inputs are stored before the results are
' formatted. The radio buttons switch which text boxes are enabled. GetData then derives the
' gboolSelVolts and gboolSelCableType flags from that enabled state.
Option Strict On
Option Explicit On 
Imports System.Math
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Disables the range and gauge boxes before the first read, so GetData's first pass sets
    ''' gboolSelCableType to True.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtCmrTlrMax.Enabled = False
        txtCmrTlrMin.Enabled = False
        txtCblGauge.Enabled = False

        GetData()
        EvalData()
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        Dim dlgAbout As New frmAbout
        dlgAbout.ShowDialog(Me)
        dlgAbout.Dispose()
    End Sub

    ''' <summary>
    ''' The two tolerance buttons clear each other by hand, which keeps percent and range modes
    ''' exclusive.
    ''' </summary>
    Private Sub rdoCmrTlrPer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCmrTlrPer.Click
        txtCmrTlrPer.Enabled = True
        txtCmrTlrMax.Enabled = False
        txtCmrTlrMin.Enabled = False
        rdoCmrTlrPer.Checked = True
        rdoCmrTlrRng.Checked = False
        gboolSelVolts = False
    End Sub

    ''' <summary>
    ''' Gauge and cable-type modes are toggled the same way, and each mode enables only its own
    ''' input.
    ''' </summary>
    Private Sub rdoCblGauge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCblGauge.Click
        txtCblGauge.Enabled = True
        cboCblType.Enabled = False
        rdoCblGauge.Checked = True
        rdoCblType.Checked = False
        gboolSelCableType = False
    End Sub

    Private Sub rdoCmrTlrRng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCmrTlrRng.Click
        txtCmrTlrPer.Enabled = False
        txtCmrTlrMax.Enabled = True
        txtCmrTlrMin.Enabled = True
        rdoCmrTlrPer.Checked = False
        rdoCmrTlrRng.Checked = True
        gboolSelVolts = True
    End Sub

    Private Sub rdoCblType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCblType.Click
        txtCblGauge.Enabled = False
        cboCblType.Enabled = True
        rdoCblGauge.Checked = False
        rdoCblType.Checked = True
        gboolSelCableType = True
    End Sub

    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        GetData()
        EvalData()
    End Sub

    ''' <summary>
    ''' Each field is parsed on its own. A non-numeric entry shows a message and leaves that shared
    ''' value as it was, so the other fields are still stored. Disabled boxes are read too, so a
    ''' blank disabled box also raises a message.
    ''' </summary>
    Private Sub GetData()
        gstrProduct = cboMuxProd.Text
        If IsNumeric(txtVltPwrSrc.Text) Then
            gdblSrcPwr = CDbl(txtVltPwrSrc.Text)
        Else
            MsgBox(txtVltPwrSrc.Text & " is not an number")
        End If

        If IsNumeric(txtCmrPwr.Text) Then
            gdblCmrPwr = CDbl(txtCmrPwr.Text)
        Else
            MsgBox(txtCmrPwr.Text & " is not an number")
        End If

        If IsNumeric(txtCmrVlt.Text) Then
            gdblCmrVlt = CDbl(txtCmrVlt.Text)
        Else
            MsgBox(txtCmrVlt.Text & " is not an number")
        End If

        If IsNumeric(txtCmrTlrMin.Text) Then
            gdblCmrRngMin = CDbl(txtCmrTlrMin.Text)
        Else
            MsgBox(txtCmrTlrMin.Text & " is not an number")
        End If

        If IsNumeric(txtCmrTlrMax.Text) Then
            gdblCmrRngMax = CDbl(txtCmrTlrMax.Text)
        Else
            MsgBox(txtCmrTlrMax.Text & " is not an number")
        End If

        If IsNumeric(txtCmrTlrPer.Text) Then
            ' The percentage is stored as a fraction, so an entry of 5 becomes 0.05.
            gdblCmrPer = CDbl(txtCmrTlrPer.Text) / 100
        Else
            MsgBox(txtCmrTlrPer.Text & " is not an number")
        End If

        If IsNumeric(txtCblGauge.Text) Then
            gdblCblGg = CDbl(txtCblGauge.Text)
            ' A gauge outside 20 to 30 only triggers a warning and is still stored in gdblCblGg.
            If gdblCblGg < 20 Or gdblCblGg > 30 Then
                MsgBox("Out of range: wire gauge must be between 20 and 30 AWG")
            End If

        Else
            MsgBox(txtCblGauge.Text & " is not an number")
        End If

        If IsNumeric(txtCrossCon.Text) Then
            gdblJnkBx = CDbl(txtCrossCon.Text)
        Else
            MsgBox(txtCrossCon.Text & " is not an number")
        End If

        If IsNumeric(txtTemp.Text) Then
            gdblTemp = CDbl(txtTemp.Text)
        Else
            MsgBox(txtTemp.Text & " is not an number")
        End If


        ' The flags follow the enabled state of the text boxes and override whatever a radio click
        ' last set, so the enabled boxes decide the mode.
        If txtCmrTlrPer.Enabled = True Then
            gboolSelVolts = False
        Else
            gboolSelVolts = True
        End If

        If txtCblGauge.Enabled = True Then
            gboolSelCableType = False
        Else
            gboolSelCableType = True
        End If

    End Sub

    ''' <summary>
    ''' DistFeet is called twice for each bound, once for feet and once for metres, and the metre
    ''' figure is feet times 0.3048. For example, 100 ft shows as 30.48 m, with both values
    ''' formatted to two decimals.
    ''' </summary>
    Private Sub EvalData()

        lblMinResFt.Text = Format(DistFeet("Min"), "0.00")
        lblMinResMt.Text = Format(CDbl(DistFeet("Min")) * 0.3048, "0.00")
        lblMaxResFt.Text = Format(DistFeet("Max"), "0.00")
        lblMaxResMt.Text = Format(CDbl(DistFeet("Max")) * 0.3048, "0.00")

    End Sub

    Private Sub lblCoord2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCoord2.Click

    End Sub
End Class

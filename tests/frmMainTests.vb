Imports System.Windows.Forms
Imports Xunit

' Drives frmMain the way a user does: set the fields, click, read the result labels.
Public Class frmMainTests

    ''' <summary>
    ''' Shows the form before returning it, because the start-up results checked in
    ''' StartComputesFromTheDefaultFields exist without any click, and because PerformClick only
    ''' raises Click on a control that can be selected.
    ''' </summary>
    Private Shared Function ShowMain() As frmMain
        Dim frm As New frmMain
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Joins the four result labels as "min ft / min m, max ft / max m" so one assertion checks
    ''' them all, for example 324.96 ft beside 99.05 m.
    ''' </summary>
    Private Shared Function Results(ByVal frm As frmMain) As String
        Return frm.lblMinResFt.Text & " / " & frm.lblMinResMt.Text & ", " & frm.lblMaxResFt.Text & " / " & frm.lblMaxResMt.Text
    End Function

    ''' <summary>
    ''' Field edits change nothing on screen until Go is clicked, so every check after an edit goes
    ''' through here.
    ''' </summary>
    Private Shared Function Go(ByVal frm As frmMain) As String
        frm.cmdGo.PerformClick()
        Return Results(frm)
    End Function

    <Fact>
    Public Sub StartComputesFromTheDefaultFields()
        Using frm As frmMain = ShowMain()
            Assert.Equal("Distance Calculator for Remote Low Voltage Power via Copper Twisted Pair", frm.Text)
            ' No click has happened yet, so these values come from the default fields at start.
            Assert.Equal("0.00 / 0.00, 398.81 / 121.56", Results(frm))
        End Using
    End Sub

    <Fact>
    Public Sub GoReadsEveryField()
        Using frm As frmMain = ShowMain()
            frm.txtVltPwrSrc.Text = "28"
            Assert.Equal("324.96 / 99.05, 1063.50 / 324.15", Go(frm))
            ' Raising crossconnects and temperature after the first click must lower both
            ' distances (324.96 to 249.78 ft), proving Go rereads every field each time.
            frm.txtCrossCon.Text = "2"
            frm.txtTemp.Text = "40"
            Assert.Equal("249.78 / 76.13, 817.46 / 249.16", Go(frm))
        End Using
    End Sub

    <Fact>
    Public Sub SupplyAtOrBelowTheCameraVoltageGivesZero()
        Using frm As frmMain = ShowMain()
            ' Range mode is chosen first so the Min and Max boxes are enabled before they are
            ' filled.
            frm.rdoCmrTlrRng.PerformClick()
            frm.txtCmrTlrMin.Text = "24"
            frm.txtCmrTlrMax.Text = "26"
            ' The 24.0 V supply is below the 26 V that Min uses and equal to the 24 V that Max uses.
            Assert.Equal("0.00 / 0.00, 0.00 / 0.00", Go(frm))
        End Using
    End Sub

    <Fact>
    Public Sub ToleranceButtonsSwitchBetweenRangeAndPercentage()
        Using frm As frmMain = ShowMain()
            frm.txtVltPwrSrc.Text = "28"
            frm.rdoCmrTlrRng.PerformClick()
            Assert.True(frm.rdoCmrTlrRng.Checked And Not frm.rdoCmrTlrPer.Checked)
            Assert.True(frm.txtCmrTlrMin.Enabled And frm.txtCmrTlrMax.Enabled And Not frm.txtCmrTlrPer.Enabled)
            frm.txtCmrTlrMin.Text = "22"
            frm.txtCmrTlrMax.Text = "26"
            ' Min distance takes the top of the range, Max distance the bottom.
            Assert.Equal("400.04 / 121.93, 1015.49 / 309.52", Go(frm))

            frm.rdoCmrTlrPer.PerformClick()
            Assert.True(frm.rdoCmrTlrPer.Checked And Not frm.rdoCmrTlrRng.Checked)
            Assert.True(frm.txtCmrTlrPer.Enabled And Not frm.txtCmrTlrMin.Enabled And Not frm.txtCmrTlrMax.Enabled)
            ' Switching back to percentage restores the plain 28 V figures, so the range values no
            ' longer count.
            Assert.Equal("324.96 / 99.05, 1063.50 / 324.15", Go(frm))
        End Using
    End Sub

    <Fact>
    Public Sub CableButtonsSwitchBetweenGaugeAndType()
        Using frm As frmMain = ShowMain()
            frm.txtVltPwrSrc.Text = "28"
            frm.rdoCblGauge.PerformClick()
            Assert.True(frm.txtCblGauge.Enabled And Not frm.cboCblType.Enabled)
            frm.txtCblGauge.Text = "20"
            ' A 20 AWG cable gives about 2.52 times the distance of the default gauge (819.14
            ' against 324.96 ft).
            Assert.Equal("819.14 / 249.67, 2680.81 / 817.11", Go(frm))

            ' Any category counts as 24 AWG.
            frm.rdoCblType.PerformClick()
            Assert.True(frm.cboCblType.Enabled And Not frm.txtCblGauge.Enabled)
            ' Index 0 reproduces the 28 V default-gauge result seen in GoReadsEveryField.
            frm.cboCblType.SelectedIndex = 0
            Assert.Equal("324.96 / 99.05, 1063.50 / 324.15", Go(frm))
        End Using
    End Sub

    <Fact>
    Public Sub ThreePairProductsGiveOneAndAHalfTimesTheDistance()
        Using frm As frmMain = ShowMain()
            frm.txtVltPwrSrc.Text = "28"
            For index As Integer = 1 To 2
                frm.cboMuxProd.SelectedIndex = index
                ' 487.44 is 324.96 times 1.5, and indices 1 and 2 must both give it.
                Assert.Equal("487.44 / 148.57, 1595.25 / 486.23", Go(frm))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FileExitClosesTheWindow()
        ' No Using block here, since Exit is expected to dispose the form itself.
        Dim frm As frmMain = ShowMain()
        frm.mnuFileExit.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpAboutOpensOverTheMainWindowAndOkClosesIt()
        Using frm As frmMain = ShowMain()
            Dim dlgAbout As frmAbout = Nothing
            Dim frmOwner As Form = Nothing
            ' ShowDialog blocks, so a timer started first finds the box and clicks OK.
            Dim tmrFind As New Timer With {.Interval = 100}
            AddHandler tmrFind.Tick,
                Sub()
                    ' The Windows Forms timer ticks on the UI thread inside the modal loop, so it
                    ' can search the open forms while ShowDialog waits.
                    dlgAbout = Application.OpenForms.OfType(Of frmAbout)().FirstOrDefault()
                    If dlgAbout IsNot Nothing Then
                        tmrFind.Stop()
                        ' Owner is read before OK is clicked, because the box is disposed once it
                        ' closes.
                        frmOwner = dlgAbout.Owner
                        dlgAbout.cmdOK.PerformClick()
                    End If
                End Sub
            tmrFind.Start()
            frm.mnuHelpAbout.PerformClick()
            tmrFind.Dispose()

            Assert.Same(frm, frmOwner)
            Assert.True(dlgAbout.IsDisposed)
            ' After the box closes, the main window still answers Go with its untouched default
            ' results.
            Assert.Equal("0.00 / 0.00, 398.81 / 121.56", Go(frm))
        End Using
    End Sub

End Class

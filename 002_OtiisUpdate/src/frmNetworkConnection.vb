' Shows a dialog that reports the measured download statistics held in Globals and rates the
' connection speed. On load, InitialiseControls fills the result labels and then calls
' InitialiseNetworkStatus to pick the status text and description. The load handler then sets the
' meter control's speed and colours the status label from that meter.
Option Explicit On

Imports System

Public Class frmNetworkConnection

#Region "FIELDS"
    Private _resultColor As System.Drawing.Color

    ''' <summary>
    ''' Get/Set ResultColor
    ''' </summary>
    Public Property ResultColor() As System.Drawing.Color
        Get
            Return _resultColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _resultColor = value
        End Set
    End Property
#End Region

#Region "FORM ROUTINES"
    ''' <summary>
    ''' Set focus on the close button
    ''' </summary>
    Private Sub frmNetworkConnection_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        btnClose.Focus()
    End Sub

    ''' <summary>
    ''' Initialises the Network Meter control
    ''' </summary>
    Private Sub frmNetworkConnection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitialiseControls()
        ' CInt rounds the average before capping, so an average of 250.7 KB/Sec becomes 251 and
        ' the meter receives 100.
        ucNetworkMeter.Speed = Math.Min(CInt(Globals.AverageDownloadSpeed), 100)
        ' The label colour is read after Speed is assigned, so it reflects the meter's current
        ' reading.
        lblNetworkStatus.ForeColor = ucNetworkMeter.SpeedColor
        gbConnectionProperties.Invalidate()
    End Sub

    ''' <summary>
    ''' Closes the form
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
#End Region

#Region "METHODS"
    ''' <summary>
    ''' Initialises the controls on the form
    ''' </summary>
    Private Sub InitialiseControls()
        ' Resources come from frmUpdate's resource set, not this form's, so the image key must
        ' exist there.
        Dim res As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdate))

        btnClose.Image = CType(res.GetObject("Button_Exit.Image"), System.Drawing.Image)

        ' With the "0.##" format, 12.345 displays as "12.35" and 12 displays as "12".
        lblAverageDownloadSpeedResult.Text = String.Format("{0:0.##} KB/Sec", Globals.AverageDownloadSpeed)
        lblDownLoadSizeResult.Text = String.Format("{0:0.##} KB", Globals.UpdateSizeKB)
        lblMaxDownloadSpeedResult.Text = String.Format("{0:0.##} KB/Sec", Globals.MaxDownloadSpeed)
        lblMinDownloadSpeedResult.Text = String.Format("{0:0.##} KB/Sec", Globals.MinDownloadSpeed)
        ' This label rounds to one decimal place, so 12.35 displays as "12.4".
        lblPropertiesSpeedResult.Text = String.Format("{0:0.#} KB/Sec", Globals.AverageDownloadSpeed) ' set speed
        lblDownloadTimeResult.Text = String.Format("{0:0.####} Sec", Globals.TotalDownloadTimeSeconds)

        InitialiseNetworkStatus()
    End Sub

    ''' <summary>
    ''' Sets the network status and the network status description
    ''' </summary>
    Private Sub InitialiseNetworkStatus()
        ' Cases are tested in order, and the first match wins. A speed exactly equal to a
        ' threshold falls into that band, for example a speed equal to NetworkSpeed.Slow shows
        ' Slow.
        Select Case Globals.AverageDownloadSpeed
            Case Is <= NetworkSpeed.VerySlow ' very slow connection
                lblNetworkStatus.Text = Speeds.VerySlow
                tbNetworkStatusDescription.Text = My.Resources.Connection_VerySlow

            Case Is <= NetworkSpeed.Slow ' slow connection
                lblNetworkStatus.Text = Speeds.Slow
                tbNetworkStatusDescription.Text = My.Resources.Connection_Slow

            Case Is <= NetworkSpeed.Good ' good connection
                lblNetworkStatus.Text = Speeds.Good
                tbNetworkStatusDescription.Text = My.Resources.Connection_Good

            ' Any speed above NetworkSpeed.Good is reported as Excellent.
            Case Else
                lblNetworkStatus.Text = Speeds.Excellent
                tbNetworkStatusDescription.Text = My.Resources.Connection_Excellent
        End Select
    End Sub
#End Region

End Class

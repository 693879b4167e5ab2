''' <summary>
''' Status window shown while long data operations run, with an upload or download image and a
''' status bar message chosen by whichever Show method the caller invokes. Both images are loaded
''' from embedded resources at construction. CloseThisForm closes and disposes the form on its UI
''' thread when called from another thread.
''' </summary>
Public Class frmDataTransfer

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly
        ' Resource names are the assembly name plus the file name, e.g. an assembly named X needs
        ' a resource X.downloadico.gif; if it is absent the stream is Nothing and the Bitmap
        ' cannot be built.
        picDownload.Image = New System.Drawing.Bitmap(asm.GetManifestResourceStream(asm.GetName.Name.ToString & ".downloadico.gif"))
        picUpload.Image = New System.Drawing.Bitmap(asm.GetManifestResourceStream(asm.GetName.Name.ToString & ".uploadicon.gif"))
        'Add any initialization after the InitializeComponent() call
    End Sub

#Region " Steps Animation "
    Private Enum Mode
        Download
        Upload
    End Enum
    Private _CurrentMode As Mode
    Private _Download, _Upload As System.Drawing.Bitmap
#End Region

    ''' <summary>
    ''' Each Show method makes exactly one of the two images visible, upload for outgoing work and
    ''' download for incoming.
    ''' </summary>
    Friend Sub ShowPrepareClose()
        picUpload.Visible = True
        picDownload.Visible = False
        Me.StatusBar1.Text = "Preparing Data to close, please wait...(this may take a few minutes)"
    End Sub
    Friend Sub ShowCloseMonth()
        picUpload.Visible = True
        picDownload.Visible = False
        Me.StatusBar1.Text = "Closing Period, please wait...(this may take a few minutes)"
    End Sub
    Friend Sub ShowSave()
        picUpload.Visible = True
        picDownload.Visible = False
        Me.StatusBar1.Text = "Uploading Data, please wait...(this may take a few minutes)"
    End Sub
    Friend Sub ShowRefresh()
        picUpload.Visible = False
        picDownload.Visible = True
        Me.StatusBar1.Text = "Downloading New Data, please wait...(this may take a few minutes)"
    End Sub
    Friend Sub ShowHottdeskUser()
        picUpload.Visible = False
        picDownload.Visible = True
        Me.StatusBar1.Text = "Downloading Hottdesk V2 User Data, please wait...(this may take a few minutes)"
    End Sub
    Public Sub CloseThisForm()
        If Me.InvokeRequired Then
            ' Invoke blocks the caller until Form_Close has run on the UI thread; the two-element
            ' array supplies Nothing for sender and e.
            Me.Invoke(New EventHandler(AddressOf Form_Close), New Object(1) {})
        End If
    End Sub
    Private Sub Form_Close(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
        Me.Dispose()
    End Sub
End Class

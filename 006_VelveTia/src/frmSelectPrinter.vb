' A modal dialog that lists the installed printers and makes the chosen one the Windows default
' printer. ShowPrinterList fills the combo through LoadPrinters. When no printer is installed,
' LoadPrinters shows a message and closes the form, and the IsDisposed check stops ShowDialog from
' running on it. OK sets the default through the late-bound WScript.Network COM object.
Imports OTIISSystemLib.Utilities

Partial Public Class frmSelectPrinter
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Declared As Object so SetDefaultPrinter resolves at run time through late binding.
    ''' </summary>
    Private Wshnetwork As Object

    Friend Sub ShowPrinterList()
        LoadPrinters()

        ' Guards against showing the form once LoadPrinters has closed it.
        If Not IsDisposed Then ShowDialog()
    End Sub

    Private Sub LoadPrinters()
        ' Create an instance of a PrintDocument class
        Dim doc As New System.Drawing.Printing.PrintDocument
        Dim I As Integer, strPrinter As String
        With System.Drawing.Printing.PrinterSettings.InstalledPrinters
            For I = 0 To .Count - 1
                strPrinter = CStr(System.Drawing.Printing.PrinterSettings.InstalledPrinters.Item(I))
                cboPrinter.Items.Add(strPrinter)
            Next
        End With

        If cboPrinter.Items.Count > 0 Then
            cboPrinter.SelectedIndex = 0
        Else
            OTIISMessageBox.Show("No printer has been installed", _
                                  "Printer Not found", _
                                  MessageBoxButtons.OK, _
                                  MessageBoxIcon.Information, _
                                  MessageBoxDefaultButton.Button1)
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' A modal form closed without setting DialogResult returns Cancel to the caller.
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If cboPrinter.SelectedIndex > -1 Then
            ' SetDefaultPrinter changes the default printer for the whole Windows user session,
            ' not only this program.
            Wshnetwork = CreateObject("WScript.Network")
            Wshnetwork.SetDefaultPrinter(CStr(cboPrinter.SelectedItem))
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

End Class

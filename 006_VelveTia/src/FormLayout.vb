' Layout helper of the set-up wizards' designer parts (frmClientSetUpWizard.Layout.Designer.vb,
' frmOfficeClientSetupWizard.Layout.Designer.vb, frmOnlineVirtualSetUpWizard.Layout.Designer.vb).
Friend Module FormLayout

    ' Places a control on its parent at x, y with width w, text and (when given) height h.
    Friend Function Put(Of T As Control)(ByVal c As T, ByVal Parent As Control, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, Optional ByVal Text As String = Nothing, Optional ByVal h As Integer = 0) As T
        c.Location = New System.Drawing.Point(x, y)
        c.Width = w
        If h > 0 Then c.Height = h
        If Text IsNot Nothing Then c.Text = Text
        Parent.Controls.Add(c)
        Return c
    End Function
End Module

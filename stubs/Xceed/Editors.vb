' Stand-in for the commercial Xceed Editors (Xceed.Editors): an enhanced text box and a multi-column
' combo box, built on a Windows Forms TextBox and ComboBox, with the members the client uses.
Namespace Editors

    Public Enum EnhancedBorderStyle
        Fixed3D
        None
    End Enum

    Public Enum ColumnWidthAdjustment
        FitToContent
        None
    End Enum

    Public Enum AutoSizeMode
        None
    End Enum

    Public Enum ButtonBackgroundImageType
        None
    End Enum

    Public Enum ButtonImageType
        None
    End Enum

    Public Class ButtonType
        Public ReadOnly Property BackgroundImageType As ButtonBackgroundImageType
        Public ReadOnly Property ImageType As ButtonImageType
        Public Sub New(backgroundImageType As ButtonBackgroundImageType, imageType As ButtonImageType)
            Me.BackgroundImageType = backgroundImageType
            Me.ImageType = imageType
        End Sub
    End Class

    ''' <summary>The look of an editor's drop-down button.</summary>
    Public Class WinButton
        Public Property FlatStyle As FlatStyle = FlatStyle.Standard
        Public Property AutoSizeMode As AutoSizeMode
        Public Property ButtonType As ButtonType
    End Class

    Public Class ColumnInfo
        Public ReadOnly Property Name As String
        Public ReadOnly Property DataType As Type
        Public Sub New(name As String, dataType As Type)
            Me.Name = name
            Me.DataType = dataType
        End Sub
    End Class

    ''' <summary>Hosts the editing control inside an optional 3D border. Refuses without a licence.</summary>
    Public Class WinTextBoxBase
        Inherits Control
        Protected ReadOnly Editor As Control
        Private _BorderStyle As EnhancedBorderStyle

        Protected Sub New(editor As Control)
            ' Licenser.Check ends in a LicenseException here whether or not a key is set, so no
            ' editor control in this stub can be constructed. The Xceed Editors library itself
            ' accepts a valid licence key.
            Licenser.Check(Me)
            Me.Editor = editor
            editor.Dock = DockStyle.Fill
            Controls.Add(editor)
            BorderStyle = EnhancedBorderStyle.Fixed3D
        End Sub

        Public Property BorderStyle As EnhancedBorderStyle
            Get
                Return _BorderStyle
            End Get
            Set(value As EnhancedBorderStyle)
                _BorderStyle = value
                Padding = New Padding(If(value = EnhancedBorderStyle.None, 0, 2))
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _BorderStyle <> EnhancedBorderStyle.None Then ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle)
        End Sub
    End Class

    Public Class WinTextBox
        Inherits WinTextBoxBase
        Public ReadOnly Property DropDownButton As New WinButton
        Public Property DropDownSize As Size

        Protected Sub New(editor As Control)
            MyBase.New(editor)
        End Sub
    End Class

    ''' <summary>
    ''' A combo box whose items are rows (Object arrays) laid out by Columns; ValueMember names the
    ''' column that gives an item's value and text.
    ''' </summary>
    Public Class WinComboBox
        Inherits WinTextBox
        Private ReadOnly _Box As ComboBox
        Public ReadOnly Property Columns As New List(Of ColumnInfo)
        Public Property ValueMember As String
        Public Property ColumnWidthAdjustment As ColumnWidthAdjustment
        ''' <summary>Raised when the user has chosen an item or typed free text.</summary>
        Friend Event ValueCommitted As EventHandler

        Public Sub New()
            MyBase.New(New ComboBox With {.FormattingEnabled = True, .DropDownStyle = ComboBoxStyle.DropDownList})
            _Box = CType(Editor, ComboBox)
            AddHandler _Box.Format, Sub(s, e) e.Value = ValueOf(e.ListItem)
            AddHandler _Box.DropDown, AddressOf Box_DropDown
            AddHandler _Box.SelectionChangeCommitted, Sub(s, e) RaiseEvent ValueCommitted(Me, EventArgs.Empty)
            AddHandler _Box.Validated, Sub(s, e) If AllowFreeText Then RaiseEvent ValueCommitted(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return _Box.Items
            End Get
        End Property

        Public Property AllowFreeText As Boolean
            Get
                Return _Box.DropDownStyle = ComboBoxStyle.DropDown
            End Get
            Set(value As Boolean)
                _Box.DropDownStyle = If(value, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            End Set
        End Property

        Public Property MaxDropDownItems As Integer
            Get
                Return _Box.MaxDropDownItems
            End Get
            Set(value As Integer)
                _Box.MaxDropDownItems = Math.Max(1, value)
            End Set
        End Property

        ''' <summary>The chosen item's ValueMember value, or the typed text when free text is allowed.</summary>
        Friend Property Value As Object
            Get
                If _Box.SelectedIndex >= 0 Then Return ValueOf(_Box.SelectedItem)
                Return If(AllowFreeText, _Box.Text, Nothing)
            End Get
            Set(value As Object)
                For i As Integer = 0 To _Box.Items.Count - 1
                    If Equals(ValueOf(_Box.Items(i)), value) Then _Box.SelectedIndex = i : Return
                Next
                _Box.SelectedIndex = -1
                If AllowFreeText AndAlso Not IsDBNull(value) Then _Box.Text = CStr(value)
            End Set
        End Property

        Private Function ValueOf(item As Object) As Object
            Dim cells = TryCast(item, Object())
            If cells Is Nothing Then Return item
            Dim i As Integer = Columns.FindIndex(Function(c) c.Name = ValueMember)
            Return cells(Math.Max(i, 0))
        End Function

        Private Sub Box_DropDown(sender As Object, e As EventArgs)
            _Box.FlatStyle = DropDownButton.FlatStyle
            Dim w As Integer = Math.Max(Width, DropDownSize.Width)
            If ColumnWidthAdjustment <> ColumnWidthAdjustment.None Then
                For Each item As Object In _Box.Items
                    w = Math.Max(w, TextRenderer.MeasureText(CStr(ValueOf(item)), _Box.Font).Width + SystemInformation.VerticalScrollBarWidth)
                Next
            End If
            _Box.DropDownWidth = w
            If DropDownSize.Height > 0 Then _Box.DropDownHeight = Math.Min(DropDownSize.Height, MaxDropDownItems * _Box.ItemHeight + 2)
        End Sub
    End Class

End Namespace

' Provides a form for adding or editing one follow-up entry, which is either a dated action item
' or a note. ShowAdd or ShowEdit must be called first. Each one sets the mode, stores the target
' and fills the controls: the enquiry book when adding, or the existing item when editing. On OK,
' the entry is validated, and then the mode decides whether a new item is added to the book or the
' stored item is overwritten and its audit data updated.
Imports OTIISSystemLib

Public Class frmFollowUpItem
    Inherits System.Windows.Forms.Form

#Region "Code added by the Designer "
    Friend _EnquiryBook As OTIISSystemLib.EnquiryBook
#End Region

#Region "Constructor, Destructors and Dispose"
    Public Sub New()
        MyBase.New()


        InitializeComponent()
    End Sub

#End Region

#Region " Type Definitions "
    Private Enum Mode
        Add
        Edit
    End Enum
#End Region

#Region " Member Variables "
    Private _FollowUpItem As FollowUpItem
    ''' <summary>
    ''' Only ShowAdd and ShowEdit set this, and btnOK_Click relies on it to know whether
    ''' _EnquiryBook or _FollowUpItem holds the target.
    ''' </summary>
    Private CurrentMode As Mode
#End Region


#Region " Public Methods "

    Friend Sub ShowAdd(ByVal theEnquiryBook As EnquiryBook)
        CurrentMode = Mode.Add

        _EnquiryBook = theEnquiryBook

        txtActionItem.Text = ""
        DTActionDate.Value = Today
        ' New items cannot be marked completed, because AddFollowUpItem takes no completion flag.
        chkCompleted.Enabled = False
        txtActionItem.Focus()
        ' If this changes the value, rbtnActionItem_CheckedChanged runs, which unchecks the note
        ' button and enables the date picker.
        rbtnActionItem.Checked = True

        Me.Text = "OTIIS -Add New Action Item-"
        StatusBarPanel1.Text = "Enter new Follow up item record"

        Me.Show()

    End Sub

    Friend Sub ShowEdit(ByVal FollowUpItem As FollowUpItem)
        CurrentMode = Mode.Edit

        _FollowUpItem = FollowUpItem

        txtActionItem.Text = _FollowUpItem.ActionItem
        If _FollowUpItem.IsActionItem Then
            DTActionDate.Value = _FollowUpItem.ActionDate
        Else
            ' A note's stored date is not shown; the picker displays today and is disabled.
            DTActionDate.Enabled = False
            DTActionDate.Value = Today
        End If


        chkCompleted.Checked = FollowUpItem.Completed
        If FollowUpItem.IsActionItem Then
            rbtnActionItem.Checked = True
        Else
            rbtnActionItem.Checked = False
        End If


        StatusBarPanel1.Text = "Edit Follow up item record"
        Me.Text = "OTIIS -Edit Action Item-"
        Me.Show()
        txtActionItem.Focus()
    End Sub
#End Region


#Region " Private Methods "
    Private Sub rbtnActionItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnActionItem.CheckedChanged
        ' Keeping the buttons opposite means rbtnActionItem alone decides the item type.
        rbtnNote.Checked = Not rbtnActionItem.Checked
        DTActionDate.Enabled = rbtnActionItem.Checked
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            Select Case CurrentMode
                Case Mode.Add
                    _EnquiryBook.AddFollowUpItem(txtActionItem.Text, DTActionDate.Value, rbtnActionItem.Checked)
                Case Mode.Edit
                    _FollowUpItem.ActionItem = txtActionItem.Text
                    _FollowUpItem.Completed = chkCompleted.Checked
                    _FollowUpItem.IsActionItem = rbtnActionItem.Checked
                    ' A note keeps its previous ActionDate.
                    If rbtnActionItem.Checked Then _FollowUpItem.ActionDate = DTActionDate.Value
                    _FollowUpItem.UpdateAuditData()
            End Select
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    Private Function ValidateEntry() As Boolean
        ' Only action items need text, so a blank note passes.
        If rbtnActionItem.Checked And txtActionItem.Text.Length <= 0 Then
            StatusBarPanel1.Text = "Action Item cannot be blank"
            txtActionItem.Focus()
            Return False
        Else
            Return True
        End If
    End Function

#End Region


End Class

Imports System.Drawing
Imports System.Windows.Forms

''' <summary>Edits a copy of the saved comments: pick one in the list to change or delete it, or type
''' a label and a text and add them.</summary>
Public Class EditCommentsDialog
    Inherits Form
    ''' <summary>
    ''' These are copies of the caller's lists, kept index for index with the CommentList items, and
    ''' the caller reads them back after OK.
    ''' </summary>
    Public ReadOnly Labels As List(Of String)
    Public ReadOnly Texts As List(Of String)
    Private ReadOnly CommentList As New ListBox With {.Name = "CommentList", .Bounds = New Rectangle(10, 10, 200, 210)}
    Private ReadOnly LabelBox As New TextBox With {.Name = "LabelBox", .Bounds = New Rectangle(270, 10, 310, 20)}
    Private ReadOnly CommentBox As New TextBox With {.Name = "CommentBox", .Bounds = New Rectangle(270, 40, 310, 20)}

    Public Sub New(labels As List(Of String), texts As List(Of String))
        ' Because the edits go into copies, closing with Cancel leaves the caller's lists
        ' untouched.
        Me.Labels = New List(Of String)(labels)
        Me.Texts = New List(Of String)(texts)
        Text = "Edit Saved Comments"
        ClientSize = New Size(590, 230)
        CommentList.Items.AddRange(labels.ToArray())
        AddHandler CommentList.SelectedIndexChanged, Sub()
                                                         ' SelectedIndex is -1 when nothing is selected, and
                                                         ' returning then leaves the boxes holding whatever
                                                         ' they showed before.
                                                         If CommentList.SelectedIndex < 0 Then Return
                                                         LabelBox.Text = Me.Labels(CommentList.SelectedIndex)
                                                         CommentBox.Text = Me.Texts(CommentList.SelectedIndex)
                                                     End Sub
        ' A button's DialogResult closes the form and becomes what ShowDialog returns.
        ' AcceptButton and CancelButton also tie Enter to OK and Esc to Cancel.
        Dim ok As New Button With {.Name = "OK", .Text = "OK", .DialogResult = DialogResult.OK, .Bounds = New Rectangle(420, 190, 75, 25)}
        Dim cancel As New Button With {.Name = "Cancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Bounds = New Rectangle(505, 190, 75, 25)}
        AcceptButton = ok
        CancelButton = cancel
        Controls.AddRange({CommentList, LabelBox, CommentBox, ok, cancel,
            New Label With {.Text = "Label", .Bounds = New Rectangle(220, 13, 50, 20)},
            New Label With {.Text = "Text", .Bounds = New Rectangle(220, 43, 50, 20)},
            NewButton("Add", 220, AddressOf AddComment), NewButton("Change", 305, AddressOf ChangeComment),
            NewButton("Delete", 390, AddressOf DeleteComment)})
    End Sub

    ''' <summary>
    ''' All three edit buttons sit on the row at y = 70 with the same 75x25 size, and only their
    ''' left edge differs: 220, 305 and 390, each 85 apart.
    ''' </summary>
    Private Function NewButton(name As String, left As Integer, click As EventHandler) As Button
        Dim button As New Button With {.Name = name, .Text = name, .Bounds = New Rectangle(left, 70, 75, 25)}
        AddHandler button.Click, click
        Return button
    End Function

    ''' <summary>
    ''' Empty or repeated labels are added as they are. Labels, Texts and the list grow together, so
    ''' index i stays matched across all three.
    ''' </summary>
    Private Sub AddComment(sender As Object, e As EventArgs)
        Labels.Add(LabelBox.Text)
        Texts.Add(CommentBox.Text)
        CommentList.Items.Add(LabelBox.Text)
    End Sub

    ''' <summary>
    ''' With nothing selected this does nothing. Setting Items(index) replaces the entry's shown
    ''' label in place.
    ''' </summary>
    Private Sub ChangeComment(sender As Object, e As EventArgs)
        Dim index As Integer = CommentList.SelectedIndex
        If index < 0 Then Return
        Labels(index) = LabelBox.Text
        Texts(index) = CommentBox.Text
        CommentList.Items(index) = LabelBox.Text
    End Sub

    ''' <summary>
    ''' Removing the same index from all three lists keeps them aligned for later Change and Delete
    ''' calls.
    ''' </summary>
    Private Sub DeleteComment(sender As Object, e As EventArgs)
        Dim index As Integer = CommentList.SelectedIndex
        If index < 0 Then Return
        Labels.RemoveAt(index)
        Texts.RemoveAt(index)
        CommentList.Items.RemoveAt(index)
    End Sub
End Class

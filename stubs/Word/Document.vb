' A stand-in for Microsoft Word: its document model, reduced to the paper's text, the selection
' and the comments, each comment anchored on a range of the paper with its own text.
Namespace Microsoft.Office.Interop.Word
    Public Class Range
        Public Start As Integer
        Public [End] As Integer

        Public Sub New(start As Integer, [end] As Integer)
            Me.Start = start
            Me.End = [end]
        End Sub
    End Class

    Public Class Comment
        Public Scope As Range
        Public Text As String
    End Class

    Public Class Application
        Public Paper As String
        Public ReadOnly CommentList As New List(Of Comment)
        Public ReadOnly Selection As Selection

        Public Sub New(paper As String)
            Me.Paper = paper
            Selection = New Selection(Me)
        End Sub
    End Class

    Public Class Selection
        Private ReadOnly App As Application
        Public Start As Integer
        Public [End] As Integer
        ''' <summary>The comment the selection is in, or Nothing when it is in the paper.</summary>
        Public InComment As Comment

        Public Sub New(app As Application)
            Me.App = app
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return New Range(Start, [End])
            End Get
        End Property

        Public ReadOnly Property Comments As Comments
            Get
                Return New Comments(App)
            End Get
        End Property

        ''' <summary>Types at the selection: at the end of the comment the selection is in, or over
        ''' the selected part of the paper, moving the comments anchored after it.</summary>
        Public Sub TypeText(Text As String)
            If InComment IsNot Nothing Then
                InComment.Text &= Text
                Return
            End If
            Dim moved As Integer = Text.Length - ([End] - Start)
            App.Paper = App.Paper.Remove(Start, [End] - Start).Insert(Start, Text)
            For Each c In App.CommentList
                If c.Scope.Start >= [End] Then c.Scope.Start += moved
                If c.Scope.End >= [End] Then c.Scope.End += moved
            Next
            Start += Text.Length
            [End] = Start
        End Sub
    End Class

    Public Class Comments
        Private ReadOnly App As Application

        Public Sub New(app As Application)
            Me.App = app
        End Sub

        ''' <summary>Adds a comment on the range with the text and moves the selection into it.</summary>
        Public Sub Add(Range As Range, Optional Text As Object = Nothing)
            Dim c As New Comment With {.Scope = New Range(Range.Start, Range.End), .Text = CStr(If(Text, ""))}
            App.CommentList.Add(c)
            App.Selection.InComment = c
        End Sub
    End Class
End Namespace

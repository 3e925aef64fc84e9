Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Office.Core

''' <summary>
''' The grader's own saved comments, each a label and a text. They are kept one to a line, label and
''' text split by a tab, in a plain file in the Documents subfolder that holds the trial file, so
''' they last between sessions. The ribbon's saved-comments menu offers one button for each.
''' </summary>
Public Class Comments
    Private ReadOnly FileName As String = Path.Combine(
        Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Veldafen, Inc", "CustomComments.txt")
    Private ReadOnly Labels As New List(Of String)
    Private ReadOnly Texts As New List(Of String)
    Private Ribbon As IRibbonUI

    Public Sub New()
        If Not File.Exists(FileName) Then Return
        For Each line In File.ReadAllLines(FileName)
            Dim parts() As String = line.Split(New Char() {ControlChars.Tab}, 2)
            Labels.Add(parts(0))
            Texts.Add(parts(parts.Length - 1))
        Next
    End Sub

    Public Sub OnRibbonLoaded(ribbon As IRibbonUI)
        Me.Ribbon = ribbon
    End Sub

    Public Function RootMenuGetVisible(control As IRibbonControl) As Boolean
        Return Labels.Count > 0
    End Function

    Public Function RootMenuGetLabel(control As IRibbonControl) As String
        Return "Saved Comments"
    End Function

    ''' <summary>The menu's content: a button for each saved comment, its tag the comment's index.</summary>
    Public Function RootMenuGetContent(control As IRibbonControl) As String
        Return <menu xmlns="http://schemas.microsoft.com/office/2006/01/customui">
                   <%= From i In Enumerable.Range(0, Labels.Count)
                       Select <button id=<%= "CustomComment" & i %> label=<%= Labels(i) %> tag=<%= i %>
                                  onAction="InsertCustomComment" getEnabled="EnableButton"/> %>
               </menu>.ToString()
    End Function

    Public Function RootMenuGetCommentText(control As IRibbonControl) As String
        Dim index As Integer
        If Integer.TryParse(control.Tag, index) AndAlso index >= 0 AndAlso index < Texts.Count Then Return Texts(index)
        Return ""
    End Function

    ''' <summary>Opens the dialog to add, change and delete saved comments. OK saves them and has the
    ''' ribbon ask for the menu again; Cancel leaves them as they were.</summary>
    Public Sub EditComments(control As IRibbonControl)
        Using dialog As New EditCommentsDialog(Labels, Texts)
            If dialog.ShowDialog() <> DialogResult.OK Then Return
            Labels.Clear()
            Labels.AddRange(dialog.Labels)
            Texts.Clear()
            Texts.AddRange(dialog.Texts)
        End Using
        Directory.CreateDirectory(Path.GetDirectoryName(FileName))
        File.WriteAllLines(FileName, Labels.Select(Function(label, i) label & ControlChars.Tab & Texts(i)))
        If Ribbon IsNot Nothing Then Ribbon.Invalidate()
    End Sub
End Class

Imports Microsoft.Office.Core

Namespace Global.CustomComments
    ''' <summary>The ribbon callbacks of the saved-comments menu that ConnectAPA41 serves through
    ''' CustomComments.Comments.</summary>
    Public Interface IComments
        ''' <summary>
        ''' Each member is an Office ribbon callback, so its name and signature must stay as the
        ''' ribbon XML that refers to it expects.
        ''' </summary>
        Sub OnRibbonLoaded(ribbon As IRibbonUI)
        Function RootMenuGetVisible(control As IRibbonControl) As Boolean
        Function RootMenuGetContent(control As IRibbonControl) As String
        Function RootMenuGetLabel(control As IRibbonControl) As String
        ''' <summary>
        ''' Returns an empty string for a control outside the saved comments, as the tests check.
        ''' </summary>
        Function RootMenuGetCommentText(control As IRibbonControl) As String
        Sub EditComments(control As IRibbonControl)
        Sub InsertCustomComment(control As IRibbonControl)
    End Interface
End Namespace

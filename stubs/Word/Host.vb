' A stand-in for Microsoft Word: Word.exe loads an add-in as Word does, shows its ribbon, presses
' its controls and prints the comments the add-in put on the paper.
Imports System.Drawing
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Extensibility
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word

Public Class RibbonControl
    Implements IRibbonControl

    Public Sub New(id As String, tag As String)
        Me.Id = id
        Me.Tag = tag
    End Sub

    Public ReadOnly Property Id As String Implements IRibbonControl.Id
    Public ReadOnly Property Tag As String Implements IRibbonControl.Tag
End Class

Public Class RibbonUI
    Implements IRibbonUI
    Public Invalidated As Boolean

    ''' <summary>
    ''' This only records a flag, whereas Office responds to Invalidate by calling the add-in's get
    ''' callbacks again the next time the controls are shown.
    ''' </summary>
    Public Sub Invalidate() Implements IRibbonUI.Invalidate
        Invalidated = True
    End Sub
End Class

Public Class Host
    ''' <summary>The add-in Word is registered to load.</summary>
    Public Const ProgId As String = "APAComments4.ConnectAPA41"
    Public ReadOnly App As Application
    Public ReadOnly AddIn As Object
    Public ReadOnly Ribbon As XElement
    Public ReadOnly RibbonUI As New RibbonUI

    Public Sub New(addInPath As String, paper As String)
        App = New Application(paper)
        ' Word finds the class of the ProgId through the registry; here it is found in the add-in.
        AddIn = Activator.CreateInstance(Assembly.LoadFrom(addInPath).GetTypes().First(
            Function(t) t.GetCustomAttributes(GetType(ProgIdAttribute), False).Cast(Of ProgIdAttribute)().Any(Function(a) a.Value = ProgId)))
        ' AddInInst is passed as Nothing and OnStartupComplete is never called. Word instead
        ' passes the add-in's COMAddIn object and calls OnStartupComplete once startup loading
        ' ends.
        CType(AddIn, IDTExtensibility2).OnConnection(App, ext_ConnectMode.ext_cm_Startup, Nothing, New Object() {})
        Ribbon = XElement.Parse(CType(AddIn, IRibbonExtensibility).GetCustomUI("Microsoft.Word.Document"))
        If Ribbon.@onLoad IsNot Nothing Then Callback(Ribbon.@onLoad, RibbonUI)
    End Sub

    ''' <summary>Calls the add-in's callback by name, case-insensitively, as Office does.</summary>
    Public Function Callback(name As String, ParamArray args() As Object) As Object
        Return AddIn.GetType().InvokeMember(name, BindingFlags.InvokeMethod Or BindingFlags.Public Or
            BindingFlags.Instance Or BindingFlags.IgnoreCase, Nothing, AddIn, args)
    End Function

    Public Function Control(element As XElement) As RibbonControl
        Return New RibbonControl(element.@id, element.@tag)
    End Function

    Public Function Content(dynamicMenu As XElement) As XElement
        ' getContent is called again on every Find and PrintRibbon, while Office calls it when the
        ' menu is opened and keeps the result until the ribbon is invalidated.
        Return XElement.Parse(Callback(dynamicMenu.@getContent, Control(dynamicMenu)))
    End Function

    Public Function Enabled(element As XElement) As Boolean
        If element.@getEnabled Is Nothing Then Return element.@enabled <> "false"
        Return Callback(element.@getEnabled, Control(element))
    End Function

    Public Function Visible(element As XElement) As Boolean
        If element.@getVisible Is Nothing Then Return element.@visible <> "false"
        Return Callback(element.@getVisible, Control(element))
    End Function

    ''' <summary>The control with that id, in the ribbon or in a dynamic menu's content.</summary>
    Public Function Find(id As String) As XElement
        Dim menus = Ribbon.Descendants().Where(Function(e) e.@getContent IsNot Nothing)
        Dim found = Ribbon.Descendants().Concat(menus.SelectMany(Function(m) Content(m).Descendants())).
            FirstOrDefault(Function(e) e.@id = id)
        If found Is Nothing Then Throw New ArgumentException("There is no control " & id & ".")
        Return found
    End Function

    ''' <summary>Presses the control with that id unless it is disabled. Returns whether it was pressed.</summary>
    Public Function Click(id As String) As Boolean
        Dim found As XElement = Find(id)
        If Not Enabled(found) Then Return False
        Callback(found.@onAction, Control(found))
        Return True
    End Function

    ''' <summary>Selects the first occurrence of the text in the paper.</summary>
    Public Function SelectText(text As String) As Boolean
        Dim at As Integer = App.Paper.IndexOf(text, StringComparison.Ordinal)
        If at < 0 Then Return False
        App.Selection.Start = at
        App.Selection.End = at + text.Length
        App.Selection.InComment = Nothing
        Return True
    End Function

    Public Sub PrintRibbon(parent As XElement, indent As String)
        For Each element In parent.Elements()
            Dim line As String = indent & element.Name.LocalName & " " & element.@id
            Dim label As String = If(element.@getLabel Is Nothing, element.@label, Callback(element.@getLabel, Control(element)))
            If label IsNot Nothing Then line &= " """ & label & """"
            If Not Enabled(element) Then line &= " [disabled]"
            If Not Visible(element) Then line &= " [hidden]"
            If element.@image IsNot Nothing Then
                Dim image As Bitmap = Callback(Ribbon.@loadImage, element.@image)
                line &= " image " & element.@image & " " & image.Width & "x" & image.Height
            End If
            Console.WriteLine(line.TrimEnd())
            PrintRibbon(If(element.@getContent Is Nothing, element, Content(element)), indent & "  ")
        Next
    End Sub

    Public Shared Function Main(args() As String) As Integer
        If args.Length < 2 Then
            Console.WriteLine("Word.exe ADDIN.dll PAPER.txt [--ribbon] [--select TEXT] [--click ID]...")
            Return 2
        End If
        Dim word As New Host(args(0), IO.File.ReadAllText(args(1)))
        Dim paper As String = word.App.Paper
        Try
            For i As Integer = 2 To args.Length - 1
                Select Case args(i)
                    Case "--ribbon"
                        word.PrintRibbon(word.Ribbon, "")
                    Case "--select"
                        i += 1
                        If Not word.SelectText(args(i)) Then
                            Console.WriteLine("""" & args(i) & """ is not in the paper.")
                            Return 1
                        End If
                        Console.WriteLine("Selected """ & args(i) & """.")
                    Case "--click"
                        i += 1
                        Console.WriteLine(If(word.Click(args(i)), "Pressed ", "Not pressed, disabled: ") & args(i))
                    Case Else
                        Console.WriteLine("Unknown option " & args(i))
                        Return 2
                End Select
            Next
        Catch ex As ArgumentException
            Console.WriteLine(ex.Message)
            Return 1
        End Try
        Dim custom As Array = New Object() {}
        CType(word.AddIn, IDTExtensibility2).OnBeginShutdown(custom)
        CType(word.AddIn, IDTExtensibility2).OnDisconnection(ext_DisconnectMode.ext_dm_HostShutdown, custom)
        For Each c In word.App.CommentList
            Console.WriteLine("Comment on """ & word.App.Paper.Substring(c.Scope.Start, c.Scope.End - c.Scope.Start) & """: " & c.Text)
        Next
        If word.App.Paper <> paper Then Console.WriteLine("The paper now reads:" & vbLf & word.App.Paper)
        Return 0
    End Function
End Class

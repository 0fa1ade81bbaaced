''' <summary>
''' Answers the modal dialogs that the program opens. Under Mono a modal dialog is a form in
''' Application.OpenForms, so a timer started before the call finds the newest one.
''' </summary>
Module Dialogs

    Public Sub Answer(ByVal answerDialog As Action(Of Form))
        Answer(Of Form)(answerDialog)
    End Sub

    ''' <summary>Answers the newest modal dialog of this type once it opens.</summary>
    Public Sub Answer(Of T As Form)(ByVal answerDialog As Action(Of T))
        Dim Timer As New Timer With {.Interval = 200}
        AddHandler Timer.Tick, Sub()
                                   Dim Newest As T = Nothing
                                   For Each Dialog As Form In Application.OpenForms
                                       If TypeOf Dialog Is T AndAlso Dialog.Modal AndAlso Dialog.Visible Then Newest = Dialog
                                   Next
                                   If Newest IsNot Nothing Then
                                       Timer.Dispose()
                                       answerDialog(Newest)
                                   End If
                               End Sub
        Timer.Start()
    End Sub

    ''' <summary>Lets the window manager work until the condition holds, for five seconds at most.</summary>
    Public Sub WaitFor(ByVal Condition As Func(Of Boolean))
        Dim Until As Date = Date.Now.AddSeconds(5)
        While Not Condition() AndAlso Date.Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
        Assert.True(Condition())
    End Sub

    ''' <summary>Clicks the button with this text, as a user would.</summary>
    Public Sub Press(ByVal Dialog As Control, ByVal Text As String)
        Find(Of Button)(Dialog, Function(Button) Button.Text.Replace("&", "") = Text).PerformClick()
    End Sub

    ''' <summary>Types a file name into a file dialog and presses its button.</summary>
    Public Sub ChooseFile(ByVal Dialog As Control, ByVal FileName As String, ByVal Text As String)
        Find(Of ComboBox)(Dialog, Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
        Press(Dialog, Text)
    End Sub

    ''' <summary>Clicks a control that is not a button, such as the picture boxes of Form1.</summary>
    Public Sub Click(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>The first control of this type in the dialog that fits.</summary>
    Public Function Find(Of T As Control)(ByVal Parent As Control, ByVal Fits As Func(Of T, Boolean)) As T
        For Each Child As Control In Parent.Controls
            If TypeOf Child Is T AndAlso Fits(Child) Then Return Child
            Dim Found As T = Find(Of T)(Child, Fits)
            If Found IsNot Nothing Then Return Found
        Next
        Return Nothing
    End Function

End Module

''' <summary>
''' Shows the main window through its default instance, as print and sharelist reach it, and
''' closes it after the test. Form1_Load reads the first command-line argument as a list file:
''' the runner's, which holds no list, or, after the start test, that test's list. So the tests
''' set what they check themselves.
''' </summary>
Public MustInherit Class MainWindow
    Implements IDisposable

    Protected ReadOnly Main As Form1 = Christmaslist2.My.MyProject.Forms.Form1

    Public Sub New()
        Main.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
    End Sub

    ''' <summary>The thirty boxes of the ten items.</summary>
    Protected Function ItemBoxes() As List(Of TextBox)
        Dim Boxes As New List(Of TextBox)
        For Item As Integer = 1 To 10
            For Each Kind As String In {"txtItem", "txtPicture", "txtNotes"}
                Boxes.Add(Main.Controls.Find(Kind & Item, True).Single())
            Next
        Next
        Return Boxes
    End Function

    ''' <summary>A new empty folder for the test's files.</summary>
    Protected Shared Function NewFolder() As String
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Return Folder
    End Function

End Class

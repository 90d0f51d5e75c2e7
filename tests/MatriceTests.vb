''' <summary>
''' Drives the form matrice as a user does: list choices, Validation, principle buttons and the
''' picture. All tests stay in this class so that they run one after another.
''' </summary>
Public Class MatriceTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts from a fresh
    ''' form with nothing selected.
    ''' </summary>
    Private ReadOnly form As New matrice_des_contradictions.matrice()

    Public Sub New()
        ' The form must be shown, because a WinForms control reports Visible as False while its
        ' parent is hidden, which would make every Visible check fail.
        form.Show()
    End Sub

    ''' <summary>
    ''' Looks the name up only among the form's direct children; a control inside a container would
    ''' come back as Nothing.
    ''' </summary>
    Private Function Ctl(Of T As Control)(ByVal name As String) As T
        Return CType(form.Controls(name), T)
    End Function

    ''' <summary>
    ''' Takes parameter numbers from 1 and turns them into list indices from 0, so Choose(2, 5)
    ''' selects index 1 in ListBox1 and index 4 in ListBox2.
    ''' </summary>
    Private Sub Choose(ByVal improve As Integer, ByVal worsen As Integer)
        Ctl(Of ListBox)("ListBox1").SelectedIndex = improve - 1
        Ctl(Of ListBox)("ListBox2").SelectedIndex = worsen - 1
    End Sub

    Private Sub Validate(ByVal improve As Integer, ByVal worsen As Integer)
        Choose(improve, worsen)
        Ctl(Of Button)("Button1").PerformClick()
    End Sub

    ''' <summary>
    ''' Gives the captions of the visible principle buttons in Button2 to Button5 order, joined by
    ''' commas, for example "15,8,29,34", or "" when none is visible.
    ''' </summary>
    Private Function ShownButtons() As String
        Dim captions As New List(Of String)
        For Each name In {"Button2", "Button3", "Button4", "Button5"}
            If Ctl(Of Button)(name).Visible Then captions.Add(Ctl(Of Button)(name).Text)
        Next
        Return String.Join(",", captions)
    End Function

    <Fact>
    Public Sub StartOpensTheMatrixAndClosingItEndsTheProgram()
        ' Builds the project's application object by reflection so that Run starts the program the
        ' way its own entry point does.
        Dim app = Activator.CreateInstance(GetType(matrice_des_contradictions.matrice).Assembly.GetType("matrice_des_contradictions.My.MyApplication"))
        Dim shown As Form = Nothing
        Dim ticks = 0
        ' The first tick closes the newest window; a second one only comes if the program goes on.
        Dim closer As New Timer With {.Interval = 1000, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    ticks += 1
                                    ' A second tick means the program outlived its window, so the
                                    ' message loop is ended here rather than left to hang the
                                    ' test.
                                    If ticks > 1 Then Application.ExitThread() : Return
                                    ' The test's own form opened earlier, so the last open form is
                                    ' the one the program started.
                                    shown = Application.OpenForms(Application.OpenForms.Count - 1)
                                    shown.Close()
                                End Sub
        app.Run(New String() {})
        closer.Stop()
        Assert.IsType(Of matrice_des_contradictions.matrice)(shown)
        ' Exactly one tick proves Run returned once that window closed.
        Assert.Equal(1, ticks)
    End Sub

    <Fact>
    Public Sub ChoosingParametersShowsTheirDefinitions()
        Choose(2, 5)
        Assert.True(Ctl(Of TextBox)("TextBox2").Visible)
        Assert.StartsWith("2 : Poids d'un objet immobile" & vbCrLf & "On parle de poids", Ctl(Of TextBox)("TextBox2").Text)
        Assert.StartsWith("5 : Surface d'un objet mobile" & vbCrLf, Ctl(Of TextBox)("TextBox3").Text)
    End Sub

    <Fact>
    Public Sub ValidationShowsThePrinciplesOfTheCell()
        Validate(1, 3)
        Dim result = Ctl(Of TextBox)("TextBox1").Text
        Assert.StartsWith("Principe 15: DYNAMISME", result)
        ' Checks that the principles after the first come in the order 8, 29, 34.
        Assert.True(result.IndexOf("Principe 8:") < result.IndexOf("Principe 29:") AndAlso result.IndexOf("Principe 29:") < result.IndexOf("Principe 34:"))
        Assert.Equal("15,8,29,34", ShownButtons())
        Assert.False(Ctl(Of TextBox)("TextBox2").Visible Or Ctl(Of TextBox)("TextBox3").Visible)
    End Sub

    <Fact>
    Public Sub EmptyCellGivesNoProposal()
        Validate(2, 3)
        Assert.Equal("Pas de proposition", Ctl(Of TextBox)("TextBox1").Text)
        Assert.Equal("", ShownButtons())
    End Sub

    <Fact>
    Public Sub ShortCellsShowOnlyTheirPrinciples()
        Validate(38, 31)
        Assert.Equal("2", ShownButtons())
        Validate(1, 18)
        Assert.Equal("19,1,32", ShownButtons())
        Assert.StartsWith("Principe 19:", Ctl(Of TextBox)("TextBox1").Text)
    End Sub

    <Fact>
    Public Sub AnotherChoiceInEitherListClearsTheResult()
        For Each name In {"ListBox1", "ListBox2"}
            Validate(1, 3)
            ' Index 4 differs from both indices Validate just set, so it is a real change in
            ' either list.
            Ctl(Of ListBox)(name).SelectedIndex = 4
            Assert.Equal("", Ctl(Of TextBox)("TextBox1").Text)
            Assert.Equal("", ShownButtons())
        Next
    End Sub

    <Fact>
    Public Sub ValidationBeforeAnyRowChoiceUsesParameterOneAndChoosingItKeepsTheResult()
        ' ListBox1 has no selection yet, and the result matching cell (1, 3) shows that validation
        ' then uses parameter 1.
        Ctl(Of ListBox)("ListBox2").SelectedIndex = 2
        Ctl(Of Button)("Button1").PerformClick()
        Assert.StartsWith("Principe 15:", Ctl(Of TextBox)("TextBox1").Text)
        ' Selecting parameter 1 now keeps the text but leaves the buttons hidden.
        Ctl(Of ListBox)("ListBox1").SelectedIndex = 0
        Assert.StartsWith("Principe 15:", Ctl(Of TextBox)("TextBox1").Text)
        Assert.Equal("", ShownButtons())
    End Sub

    <Fact>
    Public Sub EachPrincipleButtonShowsItsPictureAndAClickHidesIt()
        Validate(1, 3)
        Dim picture = Ctl(Of PictureBox)("PictureBox1")
        ' Button2 comes last: each later button must show its picture before Button2 is ever clicked.
        For Each name In {"Button3", "Button4", "Button5", "Button2"}
            Ctl(Of Button)(name).PerformClick()
            Assert.True(picture.Visible)
            Assert.NotNull(picture.Image)
            ' PictureBox has no PerformClick, so the protected OnClick is invoked by reflection to
            ' raise its Click event.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(picture, {EventArgs.Empty})
            Assert.False(picture.Visible)
        Next
    End Sub
End Class

''' <summary>
''' Drives the program's own Form1, as My.MyApplication starts it, through its controls.
''' </summary>
Public Class Form1Tests

    ' Runs the program through its entry point; the action gets the main window once it is open.
    Private Shared Sub RunProgram(action As Action(Of Form))
        ' Holds an exception raised inside the tick handler so it can be rethrown on the test's
        ' own thread once the entry point has returned.
        Dim failure As Exception = Nothing
        ' Tick is raised by the message loop that the entry point starts, so the handler runs only
        ' after the program is already showing its window, 200 ms after the timer starts.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                ' The first open form is taken to be the main window.
                Dim main As Form = Application.OpenForms(0)
                Try
                    action(main)
                Catch ex As Exception
                    failure = ex
                Finally
                    ' Closing the main window ends the message loop, which lets the Invoke call
                    ' below return even when the action failed.
                    If Not main.IsDisposed Then main.Close()
                End Try
            End Sub
        timer.Start()
        ' Blocks until the program's message loop ends, with an empty argument array standing in
        ' for the command line.
        GetType(CaixaEletronico.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>
    ''' Looks up a control by its Name among the form's direct controls and casts it to a TextBox.
    ''' </summary>
    Private Shared Function Field(form As Form, name As String) As TextBox
        Return CType(form.Controls(name), TextBox)
    End Function

    ' Types the amount, clicks Separar Notas and returns the words of the message box, which it closes.
    Private Shared Function Separar(form As Form, valor As String) As String
        Dim words As String = Nothing
        ' The click below blocks until the dialog closes, so this timer does the reading and
        ' closing from inside that modal loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                ' Reads the form's private texto field through reflection, after the click handler
                ' has filled it.
                words = GetType(CaixaEletronico.Form1).GetField("texto", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
                ' The list is copied first because closing forms changes Application.OpenForms
                ' during the loop.
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If open IsNot form Then open.Close()
                Next
            End Sub
        Field(form, "tbValor").Text = valor
        timer.Start()
        Try
            CType(form.Controls("Button1"), Button).PerformClick()
        Finally
            ' Stops the timer in case the click returned without blocking, so it cannot fire
            ' during a later step.
            timer.Stop()
        End Try
        Return words
    End Function

    Private Shared Function Notes(form As Form) As String()
        ' Returns the counts from the largest note to the smallest, the order every assertion
        ' uses.
        Return {"tb100", "tb50", "tb20", "tb10", "tb5", "tb2"}.Select(Function(name) Field(form, name).Text).ToArray()
    End Function

    Private Shared Sub WithForm(action As Action(Of Form))
        Using form As New CaixaEletronico.Form1()
            ' Showing the form makes its buttons visible, which PerformClick needs before it
            ' raises Click.
            form.Show()
            action(form)
        End Using
    End Sub

    <Fact>
    Public Sub Start_OpensForm1WithTheNotePictures()
        RunProgram(
            Sub(main)
                Assert.IsType(Of CaixaEletronico.Form1)(main)
                Assert.Equal("Caixa Eletrônico", main.Text)
                For Each name In {"Label3", "Label4", "Label5", "Label6", "Label7", "Label8"}
                    Assert.Equal(New Drawing.Size(130, 62), CType(main.Controls(name), Label).Image.Size)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub SepararNotas_SplitsTheAmountIntoNotes()
        WithForm(
            Sub(form)
                Separar(form, "385")
                ' 385 is 100×3 + 50 + 20 + 10 + 5, with no 2s, and each count carries a leading
                ' space.
                Assert.Equal({" 3", " 1", " 1", " 1", " 1", " 0"}, Notes(form))
            End Sub)
    End Sub

    <Fact>
    Public Sub SepararNotas_ShowsTheAmountInWords()
        WithForm(Sub(form) Assert.Equal("UM REAL", Separar(form, "1")))
    End Sub

    <Fact>
    Public Sub Limpar_EmptiesAllFields()
        WithForm(
            Sub(form)
                Separar(form, "385")
                CType(form.Controls("Button2"), Button).PerformClick()
                Assert.Equal("", Field(form, "tbValor").Text)
                Assert.Equal({"", "", "", "", "", ""}, Notes(form))
            End Sub)
    End Sub

    <Fact>
    Public Sub Sair_EndsTheProgram()
        RunProgram(
            Sub(main)
                CType(main.Controls("Button3"), Button).PerformClick()
                ' Clicking Sair must close and dispose the main window.
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    ''' <summary>
    ''' For example, 2100 gives 10×100 + 12×50 + 20×20 + 10×10. For 101 no 100 is used, and it
    ''' becomes 50 + 2×20 + 5 + 3×2.
    ''' </summary>
    <Theory>
    <InlineData("2100", " 10", " 12", " 20", " 10", " 0", " 0")>
    <InlineData("150", " 1", " 1", " 0", " 0", " 0", " 0")>
    <InlineData("", " 0", " 0", " 0", " 0", " 0", " 0")>
    <InlineData("41", " 0", " 0", " 1", " 1", " 1", " 3")>
    <InlineData("101", " 0", " 1", " 2", " 0", " 1", " 3")>
    Public Sub SepararNotas_CapsAndStepsBackAfterRounding(valor As String, n100 As String, n50 As String, n20 As String, n10 As String, n5 As String, n2 As String)
        WithForm(
            Sub(form)
                Separar(form, valor)
                Assert.Equal({n100, n50, n20, n10, n5, n2}, Notes(form))
            End Sub)
    End Sub

    ''' <summary>
    ''' Expected words keep the double space after VINTE, TRINTA and CINQUENTA. The cents in "10,50"
    ''' are dropped.
    ''' </summary>
    <Theory>
    <InlineData("", " REAIS")>
    <InlineData("15", "QUINZE REAIS")>
    <InlineData("20", "VINTE  REAIS")>
    <InlineData("25", "VINTE  E CINCO REAIS")>
    <InlineData("100", "CEM REAIS")>
    <InlineData("150", "CENTO E CINQUENTA  REAIS")>
    <InlineData("205", "DUZENTOS E CINCO REAIS")>
    <InlineData("10,50", "DEZ REAIS")>
    <InlineData("2100", "DOIS MIL CEM REAIS")>
    <InlineData("1234", "UM MIL E DUZENTOS E TRINTA  E QUATRO REAIS")>
    Public Sub Extenso_WordsForEachPlace(valor As String, words As String)
        WithForm(Sub(form) Assert.Equal(words, Separar(form, valor)))
    End Sub

    <Fact>
    Public Sub Extenso_AShorterAmountAfterALongerOneKeepsNoOldDigits()
        ' A second, shorter amount must be worded from its own digits only.
        WithForm(
            Sub(form)
                Separar(form, "1234")
                Assert.Equal("CINCO REAIS", Separar(form, "5"))
            End Sub)
    End Sub
End Class

' Forms under Mono must not be driven from parallel tests: every test that shows a form is in this class.
' What the program writes to standard output, where the Excel stand-in prints each cell, is kept in output.
Public Class FormsTests
    Implements IDisposable

    Private ReadOnly output As New StringWriter
    Private ReadOnly standardOutput As TextWriter = Console.Out

    Public Sub New()
        Console.SetOut(output)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Console.SetOut(standardOutput)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    Private Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault(Function(form) form.Visible)
    End Function

    Private Shared Sub Click(ByVal form As Form, ByVal button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub MainMenuButtonShowsExtractorAndHidesMenu()
        Dim menu As New MIDAS.Form1
        menu.Show()
        Click(menu, "Button1")
        Assert.False(menu.Visible)
        Assert.Equal("MIDAS - Equivalent Circuit Extractor", OpenForm(Of MIDAS.Form5)().Text)
    End Sub

    <Fact>
    Public Sub BackToMainMenuShowsMenuAndClosesExtractor()
        Dim extractor As New MIDAS.Form5
        extractor.Show()
        Click(extractor, "Button1")
        Assert.True(extractor.IsDisposed)
        Assert.NotNull(OpenForm(Of MIDAS.Form1)())
    End Sub

    ' A shown Form5 with a shape chosen and TextBox i holding i/100, but for the field left empty.
    Private Shared Function FilledExtractor(Optional ByVal emptyField As String = Nothing) As MIDAS.Form5
        Dim extractor As New MIDAS.Form5
        extractor.Show()
        CType(extractor.Controls("ComboBox1"), ComboBox).SelectedIndex = 0
        For i = 1 To 24
            extractor.Controls("TextBox" & i).Text = If("TextBox" & i = emptyField, "", CStr(i / 100))
        Next
        Return extractor
    End Function

    <Fact>
    Public Sub ExtractWritesYParametersAndFrequenciesInHz()
        Click(FilledExtractor(), "Button2")
        Dim cells = output.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        ' TextBox1-8 fill A30:H30 (low frequency), TextBox9-16 fill A31:H31 (high frequency).
        For i = 1 To 16
            Assert.Contains(Chr(65 + (i - 1) Mod 8) & (30 + (i - 1) \ 8) & " = " & CStr(i / 100), cells)
        Next
        Assert.Contains("H38 = 240000000", cells)
        Assert.Contains("A39 = 180000000", cells)
        ' The inductance comes from the series branch, -1/Y12 in D32, not from 1/Y11, which holds the shunt branch too.
        Assert.Contains("A34 = =-((1/(2*PI.GRECO()*1000000000)))*(COMP.IMMAGINARIO(D32))", cells)
    End Sub

    <Fact>
    Public Sub ExtractWithAnEmptyFieldThrowsAndWritesNoCell()
        Dim extractor = FilledExtractor("TextBox17")
        Assert.Throws(Of InvalidCastException)(Sub() Click(extractor, "Button2"))
        Assert.Equal("", output.ToString())
    End Sub
End Class

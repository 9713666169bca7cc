Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' Drives Form1 as a user does: shows it, selects a tab, types into its boxes and clicks "Find it".
Public Class Form1Tests

    Private Shared Function Shown() As Form1
        Dim f As New Form1()
        ' Showing the form makes the active tab's controls visible, which Button.PerformClick
        ' needs before it raises Click.
        f.Show()
        Return f
    End Function

    ' Selects the button's tab, types the values into the boxes and clicks the button.
    Private Shared Sub Find(ByVal button As Button, ByVal boxes() As TextBox, ByVal ParamArray values() As String)
        ' The button is expected to sit directly on a TabPage inside a TabControl, or the casts
        ' throw. Selecting its tab first makes the button visible, so PerformClick actually fires.
        CType(button.Parent.Parent, TabControl).SelectedTab = CType(button.Parent, TabPage)
        ' Boxes and values pair up by position, so values must have at least as many entries as
        ' boxes.
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Text = values(i)
        Next
        button.PerformClick()
    End Sub

    ' Fills every box of the tab with "1" but the one at index, which gets value; returns that box's error.
    Private Shared Function ErrorFor(ByVal pick As Func(Of Form1, Button), ByVal boxesOf As Func(Of Form1, TextBox()), ByVal index As Integer, ByVal value As String) As String
        ' Each call builds its own form, so errors set by an earlier case cannot leak into this
        ' one.
        Using f As Form1 = Shown()
            Dim boxes() As TextBox = boxesOf(f)
            Dim values(boxes.Length - 1) As String
            For i As Integer = 0 To boxes.Length - 1
                ' Every other box gets "1", so only the box at index can trigger a check.
                values(i) = If(i = index, value, "1")
            Next
            Find(pick(f), boxes, values)
            ' Reads the error text the form's provider attached to the altered box, or an empty
            ' string if none.
            Return f.err.GetError(boxes(index))
        End Using
    End Function

    ''' <summary>
    ''' Box order follows the order values are passed in: U1, then r, then n where the tab has one.
    ''' </summary>
    Private Shared ReadOnly Series As Func(Of Form1, TextBox()) = Function(f) New TextBox() {f.txtu1, f.txtr}
    Private Shared ReadOnly Un As Func(Of Form1, TextBox()) = Function(f) New TextBox() {f.txt2u1, f.txt2r, f.txt2n}
    Private Shared ReadOnly Sum As Func(Of Form1, TextBox()) = Function(f) New TextBox() {f.txt3u1, f.txt3r, f.txt3n}
    Private Shared ReadOnly Middle As Func(Of Form1, TextBox()) = Function(f) New TextBox() {f.txta, f.txtb}

    <Fact>
    Public Sub StartOpensTheWindowWithFiveTabs()
        Using f As Form1 = Shown()
            Assert.Equal("GeometricSeries   ~By QUAVOTIA", f.Text)
            Assert.Equal(5, f.TabControl1.TabCount)
        End Using
    End Sub

    <Fact>
    Public Sub FindASeriesListsSevenTerms()
        Using f As Form1 = Shown()
            ' With U1 = 3 and r = 2 the terms are 3·2^k for k = 0..6, which gives 3 through 192.
            Find(f.Button1, Series(f), "3", "2")
            Assert.Equal("Sn= 3 , 6 , 12 , 24 , 48 , 96 , 192 ...", f.txtresult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FindUnGivesTheNthTerm()
        Using f As Form1 = Shown()
            ' Un = 3·2^(5−1) = 48.
            Find(f.Button2, Un(f), "3", "2", "5")
            Assert.Equal("Un= 48", f.result.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SumOfAGeometricSeries()
        Using f As Form1 = Shown()
            ' Sum = 3·(2^4 − 1)/(2 − 1) = 45.
            Find(f.Button3, Sum(f), "3", "2", "4")
            Assert.Equal("Sum= 45", f.result3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MiddleOfASeries()
        Using f As Form1 = Shown()
            ' The middle term is the square root of 4·9 = 36, which is 6, shown with both signs.
            Find(f.Button4, Middle(f), "4", "9")
            Assert.Equal("MD= +/- 6", f.result4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpPictureHidesWhileThePointerIsOverIt()
        Using f As Form1 = Shown()
            f.TabControl1.SelectedTab = f.TabPage5
            ' OnMouseEnter and OnMouseLeave are protected on Control, so reflection calls them on
            ' the picture to simulate the pointer.
            Dim raise = Sub(name As String) GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.pic, New Object() {EventArgs.Empty})
            Assert.True(f.pic.Visible)
            raise("OnMouseEnter")
            Assert.False(f.pic.Visible)
            raise("OnMouseLeave")
            Assert.True(f.pic.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreMarked()
        Assert.Equal("U1 is empty", ErrorFor(Function(f) f.Button1, Series, 0, ""))
        Assert.Equal("r is empty", ErrorFor(Function(f) f.Button1, Series, 1, ""))
        ' Loops over every box index, so each field's own empty check is exercised.
        For i As Integer = 0 To 2
            Assert.Equal("Empty Field", ErrorFor(Function(f) f.Button2, Un, i, ""))
            Assert.Equal("Empty Field", ErrorFor(Function(f) f.Button3, Sum, i, ""))
        Next
        For i As Integer = 0 To 1
            Assert.Equal("Empty Field", ErrorFor(Function(f) f.Button4, Middle, i, ""))
        Next
    End Sub

    <Fact>
    Public Sub ZeroU1RAndNAreMarked()
        For i As Integer = 0 To 1
            Assert.Equal("U1 or r must not = 0", ErrorFor(Function(f) f.Button1, Series, i, "0"))
            Assert.Equal("U1 or r must not = 0", ErrorFor(Function(f) f.Button2, Un, i, "0"))
            Assert.Equal("U1 or r must not = 0", ErrorFor(Function(f) f.Button3, Sum, i, "0"))
        Next
        ' A zero count gets its own message, separate from the zero U1 or r message.
        Assert.Equal("N=0 !", ErrorFor(Function(f) f.Button2, Un, 2, "0"))
        Assert.Equal("N=0 !", ErrorFor(Function(f) f.Button3, Sum, 2, "0"))
    End Sub

    <Fact>
    Public Sub TextThatIsNotANumberIsMarked()
        Assert.Equal("U1 is not a number or too big", ErrorFor(Function(f) f.Button1, Series, 0, "abc"))
        ' 3000000000 is above Int32.MaxValue (2147483647), and the code reports it like
        ' non-numeric text.
        Assert.Equal("U1 is not a number or too big", ErrorFor(Function(f) f.Button1, Series, 0, "3000000000"))
        Assert.Equal("r is not a number or too big", ErrorFor(Function(f) f.Button1, Series, 1, "abc"))
        For i As Integer = 0 To 2
            Assert.Equal("Not a Number", ErrorFor(Function(f) f.Button2, Un, i, "abc"))
            Assert.Equal("Not a Number", ErrorFor(Function(f) f.Button3, Sum, i, "abc"))
        Next
        For i As Integer = 0 To 1
            Assert.Equal("Not a Number", ErrorFor(Function(f) f.Button4, Middle, i, "abc"))
        Next
    End Sub

    <Fact>
    Public Sub ResultsTooBigOrNotRealAreMarked()
        Using f As Form1 = Shown()
            ' The error for a too-large ratio lands on the r box, not on the result box.
            Find(f.Button1, Series(f), "3", "32")
            Assert.Equal("R is too big !", f.err.GetError(f.txtr))
            ' 3·10^39 is expected to be reported on the result box as too big.
            Find(f.Button2, Un(f), "3", "10", "40")
            Assert.Equal("Un is too big or not a real number", f.err.GetError(f.result))
            ' (−2)^2.5 has no real value, so the sum is flagged on the result box rather than on
            ' an input box.
            Find(f.Button3, Sum(f), "3", "-2", "2.5")
            Assert.Equal("Sum is too big or not a real number", f.err.GetError(f.result3))
        End Using
    End Sub

    <Fact>
    Public Sub RatioAbove32IsTooBig()
        ' 33 fails the ratio check the same way 32 does above.
        Assert.Equal("R is too big !", ErrorFor(Function(f) f.Button1, Series, 1, "33"))
    End Sub

    <Fact>
    Public Sub SumWithRatioOneIsNTimesU1()
        Using f As Form1 = Shown()
            ' With r = 1 the sum is n·U1 = 4·3 = 12.
            Find(f.Button3, Sum(f), "3", "1", "4")
            Assert.Equal("Sum= 12", f.result3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NegativeProductIsMarkedOnTheResult()
        Using f As Form1 = Shown()
            ' −4·9 = −36 has no real square root, so the result stays empty and the error is
            ' placed on it.
            Find(f.Button4, Middle(f), "-4", "9")
            Assert.Equal("A or B is a Negative Number", f.err.GetError(f.result4))
            Assert.Equal("", f.result4.Text)
        End Using
    End Sub
End Class

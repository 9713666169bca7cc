Option Explicit On 

Imports System.Math
Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Lists the first seven terms from whole-number U1 and r.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only indices 1 to 7 are used; index 0 stays 0.
        Dim un(7) As Integer
        ' The result box is emptied before any check, so an attempt that fails validation leaves
        ' it blank rather than showing the previous sequence.
        txtresult.Text = ""
        ' The checks run in order and stop at the first failure, so only one input gets an error
        ' icon per click. The emptiness tests come before the numeric tests, so IsNumeric never
        ' sees blank text.
        If txtu1.Text = "" Then
            err.SetError(txtu1, "U1 is empty")
        ElseIf txtr.Text = "" Then
            err.SetError(txtr, "r is empty")
        ElseIf Not IsNumeric(txtu1.Text) OrElse Abs(CDbl(txtu1.Text)) > Integer.MaxValue Then
            err.SetError(txtu1, "U1 is not a number or too big")
        ElseIf Not IsNumeric(txtr.Text) OrElse Abs(CDbl(txtr.Text)) > Integer.MaxValue Then
            err.SetError(txtr, "r is not a number or too big")
        Else
            ' Fractional text is rounded to the nearest even whole number, so "2.5" becomes 2.
            Dim iu1 As Integer = CType(txtu1.Text, Integer)
            Dim ir As Integer = CType(txtr.Text, Integer)

            ' Zero is tested after rounding, so "0.4" becomes 0 and is rejected here.
            If iu1 = 0 Then
                err.SetError(txtu1, "U1 or r must not = 0")
            ElseIf ir = 0 Then
                err.SetError(txtr, "U1 or r must not = 0")
            ElseIf ir > 32 Then
                err.SetError(txtr, "R is too big !")
            ElseIf Abs(iu1 * ir ^ 6) > Integer.MaxValue Then
                err.SetError(txtr, "R is too big !")
            Else
                err.Dispose()
                For w As Integer = 1 To 7
                    ' Only the first pass takes this branch, so term 1 is U1 itself with no power
                    ' applied.
                    If (w - 1) = 0 Then
                        un(w) = iu1
                    Else
                        ' The power is taken in Double and converted back to Integer. Example: U1
                        ' = 3, r = 2 gives 3, 6, 12, 24, 48, 96, 192.
                        un(w) = iu1 * ir ^ (w - 1)
                    End If
                    Dim sun As String = CType(un(w), String)
                    If txtresult.Text = "" Then
                        ' Only the first term gets the "Sn= " prefix.
                        txtresult.Text = "Sn= " + sun
                    Else
                        txtresult.Text = txtresult.Text + " , " + sun
                    End If
                Next w
                ' The trailing dots show that the sequence goes on. For U1 = 3 and r = 2 the box
                ' ends "... , 192 ...".
                txtresult.Text = txtresult.Text + " ..."
            End If
        End If
    End Sub
   
    ''' <summary>
    ''' This handler computes the nth term of a geometric sequence from three Decimal inputs. It
    ''' validates in the same way as Button1_Click, but it does not round U1 or r.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If txt2u1.Text = "" Then
            err.SetError(txt2u1, "Empty Field")
        ElseIf txt2r.Text = "" Then
            err.SetError(txt2r, "Empty Field")
        ElseIf txt2n.Text = "" Then
            err.SetError(txt2n, "Empty Field")
        ElseIf Not IsNumeric(txt2u1.Text) Then
            err.SetError(txt2u1, "Not a Number")
        ElseIf Not IsNumeric(txt2r.Text) Then
            err.SetError(txt2r, "Not a Number")
        ElseIf Not IsNumeric(txt2n.Text) Then
            err.SetError(txt2n, "Not a Number")
        Else
            Dim u1 As Decimal = CType(txt2u1.Text, Decimal)
            Dim r2 As Decimal = CType(txt2r.Text, Decimal)
            ' n is kept as a Decimal, so a fractional n such as 2.5 reaches the power below.
            Dim n2 As Decimal = CType(txt2n.Text, Decimal)
            If u1 = 0 Then
                err.SetError(txt2u1, "U1 or r must not = 0")

            ElseIf r2 = 0 Then
                err.SetError(txt2r, "U1 or r must not = 0")
            ElseIf u1 = 0 Then
                err.SetError(txt2u1, "U1 or r must not = 0")
            ElseIf n2 = 0 Then
                err.SetError(txt2n, "N=0 !")
            ElseIf Not Abs(u1 * r2 ^ (n2 - 1)) < Decimal.MaxValue Then
                ' The error icon is placed on the result box, because it is the combination of
                ' inputs that fails, not a single field.
                err.SetError(result, "Un is too big or not a real number")
            Else
                ' The result is cleared only on this success path, so when a check fails the
                ' previous answer stays visible.
                result.Text = ""
                err.Dispose()
                ' Un = U1 * r^(n-1), computed in Double. Example: U1 = 3, r = 2, n = 5 gives 48. n
                ' does not have to be a whole number.
                Dim ans As Decimal = CType((u1 * (r2 ^ (n2 - 1))), Decimal)
                result.Text = "Un= " + CType(ans, String)
            End If
        End If
    End Sub
  
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If txt3u1.Text = "" Then
            err.SetError(txt3u1, "Empty Field")
        ElseIf txt3r.Text = "" Then
            err.SetError(txt3r, "Empty Field")
        ElseIf txt3n.Text = "" Then
            err.SetError(txt3n, "Empty Field")
        ElseIf Not IsNumeric(txt3u1.Text) Then
            err.SetError(txt3u1, "Not a Number")
        ElseIf Not IsNumeric(txt3r.Text) Then
            err.SetError(txt3r, "Not a Number")
        ElseIf Not IsNumeric(txt3n.Text) Then
            err.SetError(txt3n, "Not a Number")
        Else

            Dim u1 As Decimal = CType(txt3u1.Text, Decimal)
            Dim r As Decimal = CType(txt3r.Text, Decimal)
            Dim n As Decimal = CType(txt3n.Text, Decimal)
            If txt3u1.Text = "" Then
                err.SetError(txt3u1, "Empty Field")
            ElseIf txt3r.Text = "" Then
                err.SetError(txt3r, "Empty Field")
            ElseIf txt3n.Text = "" Then
                err.SetError(txt3n, "Empty Field")
            ElseIf u1 = 0 Then
                err.SetError(txt3u1, "U1 or r must not = 0")

            ElseIf r = 0 Then
                err.SetError(txt3r, "U1 or r must not = 0")
            ElseIf u1 = 0 Then
                err.SetError(txt3u1, "U1 or r must not = 0")
            ElseIf n = 0 Then
                err.SetError(txt3n, "N=0 !")
            ElseIf r <> 1 AndAlso Not Abs((1 - r ^ n) / (1 - r) * u1) < Decimal.MaxValue Then
                err.SetError(result3, "Sum is too big or not a real number")
            Else
                Dim sum As Decimal
                ' With r = 1 the closed formula divides by zero, so the sum is n * U1.
                If r = 1 Then
                    ' This is exact Decimal arithmetic with no Double step. Example: n = 4, U1 = 3
                    ' gives 12, and n may be fractional.
                    sum = n * u1
                    result3.Text = "Sum= " + CType(sum, String)
                    err.Dispose()
                    ' Leaving here keeps the closed formula below from running with r = 1.
                    Exit Sub
                End If
                result3.Text = ""
                err.Dispose()
                ' Sn = U1 * (1 - r^n) / (1 - r). Example: U1 = 3, r = 2, n = 4 gives 45.
                sum = CType(((1 - (r ^ n)) / (1 - r)) * u1, Decimal)
                result3.Text = "Sum= " + CType(sum, String)

            End If
        End If
    End Sub

 
    ''' <summary>
    ''' This handler computes the geometric middle term between A and B. A negative product has no
    ''' real square root, so it is refused before Sqrt runs.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If txta.Text = "" Then
            err.SetError(txta, "Empty Field")
        ElseIf txtb.Text = "" Then
            err.SetError(txtb, "Empty Field")
        ElseIf Not IsNumeric(txta.Text) Then
            err.SetError(txta, "Not a Number")
        ElseIf Not IsNumeric(txtb.Text) Then
            err.SetError(txtb, "Not a Number")

        Else
            Dim a As Decimal = CType(txta.Text, Decimal)
            Dim b As Decimal = CType(txtb.Text, Decimal)
            ' A zero product passes this check and gives 0. The icon goes on the result box, not
            ' on an input.
            If (a * b) < 0 Then
                err.SetError(result4, "A or B is a Negative Number")
            Else
                result4.Text = ""
                err.Dispose()
                ' Example: A = 4, B = 9 gives 6.
                Dim md As Double = Sqrt(a * b)
                ' Both roots are valid middle terms. Example: 4, 6, 9 has ratio 1.5, and 4, -6, 9
                ' has ratio -1.5, which is why the "+/- " prefix is shown.
                result4.Text = "MD= +/- " + CType(md, String)

            End If
        End If
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic.Click

    End Sub

    Private Sub pic_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic.MouseEnter
        ' The picture stays hidden while the pointer is over it.
        pic.Visible = False
    End Sub

    Private Sub pic_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic.MouseLeave
        ' This restores the picture that pic_MouseEnter hid.
        pic.Visible = True
    End Sub
End Class

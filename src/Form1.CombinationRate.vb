' Computes one combined rate from up to six values, where the first value is reduced by all the
' others. The values arrive in two groups. EqAry values reduce the first value by an averaged
' factor: 1 - S1/2 + S2/3 - S3/4 ..., where Sk is the sum of products of k distinct values. This
' factor equals the average over x from 0 to 1 of the product of (1 - t*x). HiAry values reduce it
' by the full factor (1 - h). CalcCombRate packs both groups into one array and picks a hard-coded
' expansion of that product for the given group sizes.
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Combination Rate "
    ''' <summary>
    ''' Eq and high are how many leading entries of EqAry and HiAry to use; EqAry must hold at least
    ''' Eq values and HiAry at least high. The result is EqAry(0) times the averaged factor over
    ''' EqAry(1) to EqAry(Eq-1), times (1 - h) for each used HiAry entry. For inputs between 0 and
    ''' 1, each factor stays between 0 and 1, so the result never exceeds the first value. A value
    ''' gives a smaller or equal result when passed in HiAry than in EqAry, because 1 - t*x is never
    ''' below 1 - t for x in [0,1].
    ''' </summary>
    Public Function CalcCombRate(ByVal Eq As Integer, ByVal high As Integer, ByVal EqAry() As Double, ByVal HiAry() As Double) As Double

        ' Seven slots, 0 to 6. Only the first Eq + high slots are read by the chosen case. A total
        ' of 7 still fits but matches no case below. A total above 7 throws
        ' IndexOutOfRangeException while copying.
        Dim TotalAry(6) As Double

        ' EqAry entries go first, so whenever Eq is at least 1, TotalAry(0) is EqAry(0), the value
        ' that every term of every formula is multiplied by. A zero there gives 0.
        For k = 0 To Eq - 1
            TotalAry(k) = EqAry(k)
        Next

        ' HiAry entries start at offset Eq, so they always take the highest used slots. The
        ' formulas below rely on this: the full (1 - t) factors sit on the last high slots. The
        ' guard skips the copy when high is 0 or negative.
        If high > 0 Then
            For k = 0 To high - 1
                TotalAry(k + Eq) = HiAry(k)
            Next
        End If

        ' Dispatch on the total count, then on how many of those came from HiAry. A pair with no
        ' matching case reaches End Function and returns the Double default, 0. For example, Eq =
        ' 0 with high = 2 returns 0.
        Select Case Eq + high
            ' A single value is returned unchanged. When Eq is 0 and high is 1, this is HiAry(0),
            ' because this case does not check high.
            Case 1
                Return TotalAry(0)
            Case 2
                Select Case high
                    Case 0
                        ' Two EqAry values a, b give a(1 - b/2). With a = 0.4, b = 0.6: 0.4 -
                        ' 0.4*0.6/2 = 0.4 - 0.12 = 0.28.
                        Return TotalAry(0) - TotalAry(0) * TotalAry(1) / 2.0#
                    Case 1
                        ' The second value came from HiAry, so it reduces in full: a(1 - b). With
                        ' a = 0.4, b = 0.6: 0.4 - 0.24 = 0.16, lower than the 0.28 of the
                        ' all-EqAry case.
                        Return TotalAry(0) - TotalAry(0) * TotalAry(1)
                End Select
            Case 3
                Select Case high
                    Case 0
                        ' Three EqAry values: a(1 - (b + c)/2 + bc/3). With all three at 0.5: 0.5
                        ' - 0.5/2 + 0.125/3 = 0.5 - 0.25 + 0.041667 = 0.291667.
                        Return TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2)) / 2.0# + TotalAry(0) * TotalAry(1) * TotalAry(2) / 3.0#
                    Case 1
                        ' The slots are EqAry(0), EqAry(1), HiAry(0), so this is a(1 - b/2)(1 -
                        ' c). With all at 0.5: 0.5 - 0.125 - 0.25 + 0.0625 = 0.1875, which equals
                        ' 0.5 * 0.75 * 0.5.
                        Return TotalAry(0) - TotalAry(0) * TotalAry(1) / 2.0# - TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(2) / 2.0#
                    Case 2
                        ' Only the first value is from EqAry, so the expansion is a(1 - b)(1 - c)
                        ' with no divisors.
                        Return TotalAry(0) - TotalAry(0) * TotalAry(1) - TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(2)
                End Select
            Case 4
                Select Case high
                    Case 0
                        ' Four EqAry values: a(1 - S1/2 + S2/3 - S3/4) over b, c, d, with three
                        ' pairs and three triples listed in full. The outer parentheses do not
                        ' change the value.
                        Return (TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(3)) / 2.0# _
                        + (TotalAry(0) * TotalAry(1) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(2) * TotalAry(3)) / 3.0# _
                        - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) / 4.0#)
                    Case 1
                        ' Expands a(1 - (b + c)/2 + bc/3)(1 - d). The terms through the /3.0# term
                        ' repeat the three-EqAry formula. The rest are that formula multiplied by
                        ' -d.
                        Return TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2)) / 2.0# + TotalAry(0) * TotalAry(1) * TotalAry(2) / 3.0# - TotalAry(0) * TotalAry(3) _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(2) * TotalAry(3)) / 2.0# - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) / 3.0#
                    Case 2
                        ' Two EqAry values and two HiAry values: a(1 - b/2)(1 - c)(1 - d). Only
                        ' terms containing b are halved.
                        Return TotalAry(0) - TotalAry(0) * TotalAry(1) / 2.0# - TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(2) / 2.0# - TotalAry(0) * TotalAry(3) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(3) / 2.0# + TotalAry(0) * TotalAry(2) * TotalAry(3) - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) / 2.0#
                    Case 3
                        ' All eight terms of a(1 - b)(1 - c)(1 - d). Signs alternate with the
                        ' number of reducing factors in a term.
                        Return TotalAry(0) - TotalAry(0) * TotalAry(1) - TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(2) - TotalAry(0) * TotalAry(3) _
                                    + TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(2) * TotalAry(3) - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3)
                End Select
            Case 5
                Select Case high
                    Case 0
                        ' Five EqAry values: a(1 - S1/2 + S2/3 - S3/4 + S4/5) over b to e. S1 has
                        ' four terms, S2 six pairs, S3 four triples, and S4 one product.
                        Return TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(3) + TotalAry(0) * TotalAry(4)) / 2.0# _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(1) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) _
                            + TotalAry(0) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4)) / 3.0# _
                             - (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4)) / 4.0# _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) / 5.0#
                    Case 1
                        ' The parenthesised part equals the four-EqAry result above. The following
                        ' terms are that result multiplied by -e, where e is HiAry(0). The
                        ' divisors written as 2, 3 and 4 without # still divide as Double, because
                        ' the VB / operator returns a floating-point result for integer operands.
                        Return (TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(3)) / 2.0# _
                        + (TotalAry(0) * TotalAry(1) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(2) * TotalAry(3)) / 3.0# _
                        - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) / 4.0#) _
                        - TotalAry(0) * TotalAry(4) + (TotalAry(0) * TotalAry(1) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4)) / 2 _
                        - (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4)) / 3 _
                        + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) / 4
                    Case 2
                        ' Eq = 3, high = 2. The parenthesised part equals the Eq = 3, high = 1
                        ' result a(1 - (b + c)/2 + bc/3)(1 - d). The remaining terms multiply it
                        ' by -e, so the whole is that result times (1 - e).
                        Return (TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2)) / 2.0# + TotalAry(0) * TotalAry(1) * TotalAry(2) / 3.0# - TotalAry(0) * TotalAry(3) _
                        + (TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(2) * TotalAry(3)) / 2.0# - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) / 3.0#) _
                        - TotalAry(0) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4) + (TotalAry(0) * TotalAry(1) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(4)) / 2 _
                        - (TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4)) / 2 - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) / 3 _
                        + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) / 3
                    Case 3
                        ' Expands a(1 - b/2)(1 - c)(1 - d)(1 - e). The parentheses close after the
                        ' -a*e term. They group only part of this sum, so they do not change the
                        ' value.
                        Return (TotalAry(0) - TotalAry(0) * TotalAry(1) / 2.0# - TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(2) / 2.0# - TotalAry(0) * TotalAry(3) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(3) / 2.0# + TotalAry(0) * TotalAry(2) * TotalAry(3) - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) / 2.0# _
                            - TotalAry(0) * TotalAry(4)) + TotalAry(0) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(1) * TotalAry(4) / 2.0# _
                            - TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) / 2.0# - TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) / 2.0# + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) / 2.0#
                    Case 4
                        ' Eq = 1, high = 4: all sixteen terms of a(1 - b)(1 - c)(1 - d)(1 - e),
                        ' each with coefficient plus or minus 1.
                        Return TotalAry(0) - TotalAry(0) * TotalAry(1) - TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(2) - TotalAry(0) * TotalAry(3) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(2) * TotalAry(3) - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) _
                            - TotalAry(0) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(1) * TotalAry(4) _
                            - TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) - TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4)
                End Select
            ' Six values fill slots 0 to 5. Any high of 6 (Eq = 0) matches no inner case and
            ' returns 0.
            Case 6
                Select Case high
                    Case 0
                        ' Six EqAry values: a(1 - S1/2 + S2/3 - S3/4 + S4/5 - S5/6) over b to f.
                        ' S1 has five terms, S2 ten pairs, S3 ten triples, S4 five quadruples, and
                        ' S5 one product.
                        Return TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(3) + TotalAry(0) * TotalAry(4) + TotalAry(0) * TotalAry(5)) / 2.0# _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(1) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) _
                            + TotalAry(0) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(5) + TotalAry(0) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(4) * TotalAry(5)) / 3.0# _
                            - (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(2) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(3) * TotalAry(4) * TotalAry(5)) / 4.0# _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5)) / 5.0# _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5) / 6.0#
                    Case 1
                        ' The parenthesised part equals the five-EqAry result. The remaining terms
                        ' are that result multiplied by -f, where f is HiAry(0). So the whole is
                        ' the averaged factor over b to e times (1 - f).
                        Return (TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(3) + TotalAry(0) * TotalAry(4)) / 2.0# _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(1) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) _
                            + TotalAry(0) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4)) / 3.0# - (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4)) / 4.0# _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) / 5.0#) - TotalAry(0) * TotalAry(5) + (TotalAry(0) * TotalAry(1) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(2) * TotalAry(5) + TotalAry(0) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(4) * TotalAry(5)) / 2.0# _
                            - (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(2) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(3) * TotalAry(4) * TotalAry(5)) / 3.0# _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5)) / 4.0# _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5) / 5.0#
                    Case 2
                        ' Eq = 4, high = 2: the averaged factor over b, c, d, times a, times (1 -
                        ' e)(1 - f). The parenthesised part is the four-EqAry result; later terms
                        ' multiply it by -e, -f and +ef. With all six at 0.5, the averaged factor
                        ' is 1 - 0.75 + 0.25 - 0.03125 = 0.46875. The result is 0.5 * 0.46875 *
                        ' 0.25 = 0.05859375.
                        Return (TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(3)) / 2.0# _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(2) * TotalAry(3)) / 3.0# _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) / 4.0#) - TotalAry(0) * TotalAry(4) + (TotalAry(0) * TotalAry(1) * TotalAry(4) _
                            + TotalAry(0) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4)) / 2 - (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4)) / 3.0# _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) / 4.0# - TotalAry(0) * TotalAry(5) + (TotalAry(0) * TotalAry(1) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(2) * TotalAry(5) + TotalAry(0) * TotalAry(3) * TotalAry(5)) / 2.0# + TotalAry(0) * TotalAry(4) * TotalAry(5) _
                            - (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(5)) / 3.0# _
                            - (TotalAry(0) * TotalAry(1) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(3) * TotalAry(4) * TotalAry(5)) / 2 _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(5) / 4.0# + (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5)) / 3.0# _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5) / 4.0#
                    Case 3
                        ' Eq = 3, high = 3: a(1 - (b + c)/2 + bc/3)(1 - d)(1 - e)(1 - f). The
                        ' parenthesised part is the Eq = 3, high = 1 result. The rest add its
                        ' products with -e, -f and +ef.
                        Return (TotalAry(0) - (TotalAry(0) * TotalAry(1) + TotalAry(0) * TotalAry(2)) / 2.0# + TotalAry(0) * TotalAry(1) * TotalAry(2) / 3.0# _
                            - TotalAry(0) * TotalAry(3) + (TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(2) * TotalAry(3)) / 2.0# _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) / 3.0#) - TotalAry(0) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4) _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(4)) / 2.0# - (TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4)) / 2.0# _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) / 3.0# + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) / 3.0# - TotalAry(0) * TotalAry(5) _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(5)) / 2.0# + TotalAry(0) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(4) * TotalAry(5) _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(5) / 3.0# - (TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(4) * TotalAry(5)) / 2.0# - TotalAry(0) * TotalAry(3) * TotalAry(4) * TotalAry(5) _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) * TotalAry(5)) / 3.0# _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5)) / 2.0# _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5) / 3.0#
                    Case 4
                        ' Eq = 2, high = 4: a(1 - b/2)(1 - c)(1 - d)(1 - e)(1 - f). A term is
                        ' halved exactly when it contains b, EqAry(1); every other coefficient is
                        ' plus or minus 1.
                        Return TotalAry(0) - TotalAry(0) * TotalAry(1) / 2.0# - TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(2) / 2.0# - TotalAry(0) * TotalAry(3) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(3) / 2.0# + TotalAry(0) * TotalAry(2) * TotalAry(3) - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) / 2.0# _
                            - TotalAry(0) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(1) * TotalAry(4) / 2.0# _
                            - TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) / 2.0# - TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) / 2.0# _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) / 2.0# - TotalAry(0) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(5) / 2.0# _
                            + TotalAry(0) * TotalAry(2) * TotalAry(5) + TotalAry(0) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(4) * TotalAry(5) _
                            - (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(4) * TotalAry(5)) / 2.0# _
                            - TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(5) - TotalAry(0) * TotalAry(2) * TotalAry(4) * TotalAry(5) - TotalAry(0) * TotalAry(3) * TotalAry(4) * TotalAry(5) _
                            + (TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) * TotalAry(5)) / 2.0# + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5) _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5) / 2.0#
                    Case 5
                        ' Eq = 1, high = 5: the first value times (1 - t) for each of the five
                        ' HiAry values, expanded into thirty-two terms with no divisors. Signs
                        ' follow the count of HiAry factors in each term.
                        Return TotalAry(0) - TotalAry(0) * TotalAry(1) - TotalAry(0) * TotalAry(2) + TotalAry(0) * TotalAry(1) * TotalAry(2) - TotalAry(0) * TotalAry(3) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(3) + TotalAry(0) * TotalAry(2) * TotalAry(3) - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) _
                            - TotalAry(0) * TotalAry(4) + TotalAry(0) * TotalAry(3) * TotalAry(4) + TotalAry(0) * TotalAry(2) * TotalAry(4) + TotalAry(0) * TotalAry(1) * TotalAry(4) _
                            - TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) - TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) - TotalAry(0) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(2) * TotalAry(5) + TotalAry(0) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(4) * TotalAry(5) _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(5) - TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(5) - TotalAry(0) * TotalAry(1) * TotalAry(4) * TotalAry(5) _
                            - TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(5) - TotalAry(0) * TotalAry(2) * TotalAry(4) * TotalAry(5) - TotalAry(0) * TotalAry(3) * TotalAry(4) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(5) + TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(4) * TotalAry(5) _
                            + TotalAry(0) * TotalAry(1) * TotalAry(3) * TotalAry(4) * TotalAry(5) + TotalAry(0) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5) _
                            - TotalAry(0) * TotalAry(1) * TotalAry(2) * TotalAry(3) * TotalAry(4) * TotalAry(5)
                End Select
        End Select
    End Function
#End Region
End Class

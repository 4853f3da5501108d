' Works out how many hours of a period fall outside a set of summer calendar weeks, and shows the
' result on a results form. VSTidPrd reads the shared dates Dat1 and Dat2, the period hours tid
' and the place code Ort. It builds a deduction EjVSTid by stepping week by week between the two
' dates and subtracts it from tid to get VStid. As a side step it marks the months the period
' covers in DatumMonad. Callers must set Dat1, Dat2 and tid before calling, because the text boxes
' are only checked for being dates.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Math
Imports Microsoft.VisualBasic.Interaction
Imports Artinsoft.VB6.Utils

Partial Friend Class Energiberakningar
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Only this box's Text is tested with IsDate; the date values actually used come from Dat1 and
    ''' Dat2.
    ''' </summary>
    Public WithEvents datum2 As System.Windows.Forms.TextBox
    Public WithEvents datum1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Resets and rebuilds EjVSTid on every call, so repeated calls don't pile up deductions; VStid
    ''' is always rewritten at the end, even when a box holds no valid date.
    ''' </summary>
    Sub VSTidPrd()
        Dim f As Date
        Dim i, m, AntalÅr, U As Integer

        EjVSTid = 0
        If IsDate(datum1.Text) And IsDate(datum2.Text) Then
            AntalÅr = DatePart(DateInterval.Year, Dat1)
            AntalÅr = DatePart(DateInterval.Year, Dat2)
            U = DatePart(DateInterval.WeekOfYear, Dat1)
            U = DatePart(DateInterval.WeekOfYear, Dat2)
            ' DateDiff counts the week boundaries crossed from Dat1 to Dat2, so the count is
            ' negative when Dat2 is earlier than Dat1; the month count works the same way.
            AntalVeckor = DateDiff(DateInterval.WeekOfYear, Dat1, Dat2)
            AntalMonader = DateDiff(DateInterval.Month, Dat1, Dat2)
            ' Spans of zero or one week skip the deduction entirely, and with EjVSTid still 0 the
            ' final step leaves VStid equal to tid.
            If AntalVeckor >= 0 And AntalVeckor < 2 Then
                VStid = tid
            Else
                ' Clears all twelve month flags so months marked by an earlier call don't carry
                ' over.
                For i = 1 To 12
                    DatumMonad(i - 1) = 0
                Next i
                ' Marking always starts from the earlier date's month and runs Abs(AntalMonader)
                ' months forward. For example, a start month of 11 with three months gives i = 11
                ' to 14, which marks months 11, 12, 1 and 2.
                If Dat1 > Dat2 Then
                    For i = DatePart(DateInterval.Month, Dat2) To DatePart(DateInterval.Month, Dat2) + Abs(AntalMonader)
                        m = IIf(i > 12, i - 12, i)
                        ' Past 24, subtracting 12 would give a month above 12, so such indexes are
                        ' all folded onto January to keep DatumMonad(m - 1) in range.
                        If i > 24 Then m = 1
                        DatumMonad(m - 1) = 1
                    Next i
                Else
                    For i = DatePart(DateInterval.Month, Dat1) To DatePart(DateInterval.Month, Dat1) + Abs(AntalMonader)
                        m = IIf(i > 12, i - 12, i)
                        If i > 24 Then m = 1
                        DatumMonad(m - 1) = 1
                    Next
                End If
                ' Starts at 1, so the week containing Dat1 is never counted; each f is Dat1 moved
                ' i whole weeks toward Dat2, backwards when AntalVeckor is negative.
                For i = 1 To Abs(AntalVeckor)
                    If AntalVeckor > 0 Then
                        f = DateAdd(DateInterval.WeekOfYear, i, Dat1)
                    Else
                        f = DateAdd(DateInterval.WeekOfYear, -i, Dat1)
                    End If
                    ' The deduction per stepped week depends only on f's week of year: 42 for week
                    ' 20, 84 for weeks 21–22, 168 for weeks 23–32, 84 for weeks 33–34 and 42 for
                    ' week 35. For example, Dat1 in week 19 with AntalVeckor = 3 steps through
                    ' weeks 20, 21 and 22, giving 42 + 84 + 84 = 210.
                    If Ort = 1 Then
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 20 Then
                            EjVSTid = EjVSTid + 42
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 21 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 23 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 23 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 33 Then
                            EjVSTid = EjVSTid + 168
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 33 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 35 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 35 Then
                            EjVSTid = EjVSTid + 42
                        End If
                    End If
                    ' Same table as for Ort 1, repeated for each code from 2 to 6; any Ort outside
                    ' 1–6 adds nothing, so VStid then equals tid.
                    If Ort = 2 Then
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 20 Then
                            EjVSTid = EjVSTid + 42
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 21 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 23 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 23 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 33 Then
                            EjVSTid = EjVSTid + 168
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 33 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 35 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 35 Then
                            EjVSTid = EjVSTid + 42
                        End If
                    End If
                    If Ort = 3 Then
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 20 Then
                            EjVSTid = EjVSTid + 42
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 21 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 23 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 23 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 33 Then
                            EjVSTid = EjVSTid + 168
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 33 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 35 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 35 Then
                            EjVSTid = EjVSTid + 42
                        End If
                    End If
                    If Ort = 4 Then
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 20 Then
                            EjVSTid = EjVSTid + 42
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 21 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 23 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 23 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 33 Then
                            EjVSTid = EjVSTid + 168
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 33 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 35 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 35 Then
                            EjVSTid = EjVSTid + 42
                        End If
                    End If
                    If Ort = 5 Then
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 20 Then
                            EjVSTid = EjVSTid + 42
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 21 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 23 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 23 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 33 Then
                            EjVSTid = EjVSTid + 168
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 33 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 35 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 35 Then
                            EjVSTid = EjVSTid + 42
                        End If
                    End If
                    If Ort = 6 Then
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 20 Then
                            EjVSTid = EjVSTid + 42
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 21 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 23 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 23 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 33 Then
                            EjVSTid = EjVSTid + 168
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) >= 33 And VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) < 35 Then
                            EjVSTid = EjVSTid + 84
                        End If
                        If VB.DateAndTime.DatePart(DateInterval.WeekOfYear, f) = 35 Then
                            EjVSTid = EjVSTid + 42
                        End If
                    End If
                Next i
            End If
        End If
        ' Keeps VStid from going negative when the deducted weeks exceed the period hours. For
        ' example, tid = 500 with EjVSTid = 210 gives 290, but tid = 150 gives 0.
        If tid < EjVSTid Then
            VStid = 0
        Else
            VStid = tid - EjVSTid
        End If
        ' Both labels use the same VB6-style pattern with a space as the thousands separator and
        ' at most one decimal, followed by " tim". The first shows the reduced hours and the
        ' second the unreduced period hours.
        Resultatfrm.UppPeriodtidLbl.Text = StringsHelper.Format(VStid, "# ##0.#") & " tim"
        Resultatfrm.periodtidLbl.Text = StringsHelper.Format(tid, "# ##0.#") & " tim"
    End Sub

End Class

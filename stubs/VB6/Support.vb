' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.Support (the VB6 compatibility library, which Mono
' lacks): VB6's Format, the list box item helpers and the twips helpers.
Imports System.Globalization
Imports System.Text

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ' A list box entry with VB6's ItemData beside the text it shows.
    Public Class ListBoxItem
        Public ItemString As String
        Public ItemData As Integer

        Public Sub New(ByVal ItemString As String, ByVal ItemData As Integer)
            Me.ItemString = ItemString
            Me.ItemData = ItemData
        End Sub

        Public Overrides Function ToString() As String
            Return ItemString
        End Function
    End Class

    <HideModuleName()> _
    Public Module Support

        Public Function GetItemData(ByVal ListBox As ListBox, ByVal Index As Integer) As Integer
            Dim Item As Object = ListBox.Items(Index)
            If TypeOf Item Is ListBoxItem Then Return CType(Item, ListBoxItem).ItemData
            Return 0
        End Function

        Public Function GetItemString(ByVal ListBox As ListBox, ByVal Index As Integer) As String
            Return ListBox.Items(Index).ToString()
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X * DpiX() / 1440.0
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * 1440.0 / DpiX()
        End Function

        ' VB6 user scale (ScaleLeft, ScaleWidth over a width in pixels) to and from pixels.
        Public Function FromPixelsUserX(ByVal X As Double, ByVal ScaleLeft As Double, ByVal ScaleWidth As Double, ByVal OriginalWidthInPixels As Integer) As Double
            Return ScaleLeft + X * ScaleWidth / OriginalWidthInPixels
        End Function

        Public Function ToPixelsUserX(ByVal X As Double, ByVal ScaleLeft As Double, ByVal ScaleWidth As Double, ByVal OriginalWidthInPixels As Integer) As Double
            Return (X - ScaleLeft) * OriginalWidthInPixels / ScaleWidth
        End Function

        Private Function DpiX() As Single
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return g.DpiX
            End Using
        End Function

        ' VB6's Format: a date format (d m y h n s w q c ttttt; m after h is minutes) for dates, and for numbers
        ' as dates; otherwise a number format (0 # . , %); "text" and \c are literals, ! is left alignment.
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As Object = "") As String
            Dim Fmt As String = If(Style Is Nothing, "", CStr(Style))
            If Expression Is Nothing OrElse IsDBNull(Expression) Then Return ""
            If Fmt = "" Then Return Strings.Format(Expression, "")
            Dim DateFmt As Boolean = IsDateFormat(Fmt)
            If TypeOf Expression Is Date Then Return FormatDate(CDate(Expression), Fmt)
            ' A string that is neither a number nor a date comes back unchanged whatever the
            ' style, so VB6 string formats such as @, < and > have no effect here, unlike in VB6's
            ' Format.
            If TypeOf Expression Is String AndAlso Not IsNumeric(Expression) Then
                If IsDate(Expression) Then Return FormatDate(CDate(Expression), Fmt)
                Return CStr(Expression)
            End If
            If Not IsNumeric(Expression) Then Return Strings.Format(Expression, Fmt)
            If DateFmt Then Return FormatDate(Date.FromOADate(CDbl(Expression)), Fmt)
            Return FormatNumber(CDec(Expression), Fmt)
        End Function

        Private Function IsDateFormat(ByVal Fmt As String) As Boolean
            Dim I As Integer = 0
            While I < Fmt.Length
                Dim C As Char = Char.ToLowerInvariant(Fmt(I))
                If C = """"c Then
                    I = Fmt.IndexOf(""""c, I + 1)
                    If I < 0 Then Exit While
                ElseIf C = "\"c Then
                    I += 1
                ElseIf "dmyhnswqc".IndexOf(C) >= 0 Then
                    Return True
                End If
                I += 1
            End While
            Return False
        End Function

        ''' <summary>
        ''' AM/PM is not recognised here, unlike VB6's Format: hours stay 24-hour, and in "h:mm
        ''' AM/PM" the M after A does not follow an hour, so it prints the month, and the / prints
        ''' the date separator.
        ''' </summary>
        Private Function FormatDate(ByVal D As Date, ByVal Fmt As String) As String
            Dim Dtf As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
            Dim Sb As New StringBuilder
            Dim AfterHour As Boolean = False
            Dim I As Integer = 0
            While I < Fmt.Length
                Dim C As Char = Fmt(I)
                Dim L As Char = Char.ToLowerInvariant(C)
                Dim N As Integer = 1
                While I + N < Fmt.Length AndAlso Char.ToLowerInvariant(Fmt(I + N)) = L
                    N += 1
                End While
                Dim WasHour As Boolean = False
                Select Case L
                    Case """"c
                        Dim E As Integer = Fmt.IndexOf(""""c, I + 1)
                        If E < 0 Then E = Fmt.Length
                        Sb.Append(Fmt, I + 1, E - I - 1)
                        I = E + 1
                        Continue While
                    Case "\"c
                        If I + 1 < Fmt.Length Then Sb.Append(Fmt(I + 1))
                        I += 2
                        Continue While
                    Case "/"c
                        Sb.Append(Dtf.DateSeparator)
                        N = 1
                    Case ":"c
                        Sb.Append(Dtf.TimeSeparator)
                        N = 1
                        WasHour = AfterHour
                    Case "d"c
                        Select Case N
                            Case 1 : Sb.Append(D.Day)
                            Case 2 : Sb.Append(D.Day.ToString("00"))
                            Case 3 : Sb.Append(Dtf.AbbreviatedDayNames(D.DayOfWeek))
                            Case 4 : Sb.Append(Dtf.DayNames(D.DayOfWeek))
                            Case 5 : Sb.Append(D.ToString(Dtf.ShortDatePattern, Dtf))
                            Case Else : Sb.Append(D.ToString(Dtf.LongDatePattern, Dtf))
                        End Select
                    Case "m"c
                        If N <= 2 And AfterHour Then
                            Sb.Append(If(N = 1, D.Minute.ToString(), D.Minute.ToString("00")))
                        ElseIf N <= 2 Then
                            Sb.Append(If(N = 1, D.Month.ToString(), D.Month.ToString("00")))
                        Else
                            Sb.Append(If(N = 3, Dtf.AbbreviatedMonthNames(D.Month - 1), Dtf.MonthNames(D.Month - 1)))
                        End If
                    Case "y"c
                        If N >= 4 Then
                            Sb.Append(D.Year.ToString("0000"))
                        ElseIf N >= 2 Then
                            Sb.Append((D.Year Mod 100).ToString("00"))
                            If N = 3 Then Sb.Append(D.DayOfYear)
                        Else
                            Sb.Append(D.DayOfYear)
                        End If
                    Case "h"c
                        Sb.Append(If(N = 1, D.Hour.ToString(), D.Hour.ToString("00")))
                        WasHour = True
                    Case "n"c
                        Sb.Append(If(N = 1, D.Minute.ToString(), D.Minute.ToString("00")))
                    Case "s"c
                        Sb.Append(If(N = 1, D.Second.ToString(), D.Second.ToString("00")))
                    Case "w"c
                        If N = 1 Then
                            Sb.Append(CInt(D.DayOfWeek) + 1)
                        Else
                            Sb.Append(Dtf.Calendar.GetWeekOfYear(D, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
                        End If
                    Case "q"c
                        Sb.Append((D.Month - 1) \ 3 + 1)
                    Case "c"c
                        Sb.Append(Strings.Format(D, ""))
                    Case "t"c
                        If N >= 5 Then Sb.Append(D.ToString(Dtf.LongTimePattern, Dtf)) Else Sb.Append(Fmt, I, N)
                    Case Else
                        Sb.Append(Fmt, I, N)
                End Select
                AfterHour = WasHour
                I += N
            End While
            Return Sb.ToString()
        End Function

        ''' <summary>
        ''' There are no sections here: a ; is copied as literal text, where VB6's Format splits a
        ''' number format into positive, negative, zero and null sections at it.
        ''' </summary>
        Private Function FormatNumber(ByVal Value As Decimal, ByVal Fmt As String) As String
            Dim Nfi As NumberFormatInfo = CultureInfo.CurrentCulture.NumberFormat
            Dim Prefix As New StringBuilder, Suffix As New StringBuilder
            Dim IntZeros, IntDigits, DecMin, DecMax As Integer
            Dim HasPoint, Group, Percent As Boolean
            Dim I As Integer = 0
            While I < Fmt.Length
                Dim C As Char = Fmt(I)
                Dim Lit As String = Nothing
                Select Case C
                    Case "0"c, "#"c
                        If HasPoint Then
                            DecMax += 1
                            If C = "0"c Then DecMin = DecMax
                        Else
                            IntDigits += 1
                            If C = "0"c Or IntZeros > 0 Then IntZeros += 1
                        End If
                    Case "."c
                        HasPoint = True
                    Case ","c
                        If IntDigits > 0 And Not HasPoint Then Group = True
                    Case "!"c
                    Case "%"c
                        Percent = True
                        Lit = "%"
                    Case """"c
                        Dim E As Integer = Fmt.IndexOf(""""c, I + 1)
                        If E < 0 Then E = Fmt.Length
                        Lit = Fmt.Substring(I + 1, E - I - 1)
                        I = E
                    Case "\"c
                        If I + 1 < Fmt.Length Then Lit = Fmt(I + 1)
                        I += 1
                    Case Else
                        Lit = C
                End Select
                If Lit IsNot Nothing Then
                    If IntDigits + DecMax = 0 And Not HasPoint Then Prefix.Append(Lit) Else Suffix.Append(Lit)
                End If
                I += 1
            End While
            If Percent Then Value *= 100
            Dim Rounded As Decimal = Math.Round(Math.Abs(Value), DecMax, MidpointRounding.AwayFromZero)
            Dim Digits() As String = Rounded.ToString("F" & DecMax, CultureInfo.InvariantCulture).Split("."c)
            Dim IntPart As String = Digits(0).TrimStart("0"c).PadLeft(IntZeros, "0"c)
            If Group And IntPart.Length > 3 Then
                For P As Integer = IntPart.Length - 3 To 1 Step -3
                    IntPart = IntPart.Insert(P, Nfi.NumberGroupSeparator)
                Next
            End If
            Dim FracPart As String = If(Digits.Length > 1, Digits(1), "")
            While FracPart.Length > DecMin AndAlso FracPart.EndsWith("0")
                FracPart = FracPart.Substring(0, FracPart.Length - 1)
            End While
            Dim Result As String = Prefix.ToString() & IntPart & If(HasPoint, Nfi.NumberDecimalSeparator & FracPart, "") & Suffix.ToString()
            Return If(Value < 0, "-" & Result, Result)
        End Function

    End Module

End Namespace

' Filters ticket lines in arrList, from index star_int up to but not including end_int, against
' the user's filter list, and appends the lines that pass to guolv_end. Each line is split at "|"
' into space-separated front numbers and an optional comma list of back pairs. Each filter
' computes a statistic from the front numbers, and for filters flagged in guolv_blue also from the
' current pair, then checks it against guolv_min/guolv_max. A failure drops the pair or the whole
' line, or in tolerance mode is counted against error_max and error_min. guolv_select, guolv_blue,
' guolv_min, guolv_max and guolv_error are read in parallel by filter index, and zhongzhushuo and
' del_row keep adding up across calls.
Partial Public Class redblue
	Inherits System.Windows.Forms.Form

	Private Sub guolv_dxc()
		Dim arrResult2 As Array
		Dim pair_index As Short = 0
		Dim outline_star() As String = New String(0) {}
		Dim outline_number As String = ""
		Dim guolv_red_jihe As String = ""
		Dim error_num As Byte = 0
		Dim y, k1 As Integer
		Dim bbo, bbo1 As Byte
		Dim guolv_num As Byte = 0
		Dim a() As String
		Dim qishu As String = ""
		Dim b() As String
		Dim total As Double = 0
		Dim yuan_star As Integer = star_int
		Dim yuan_end As Integer = end_int
		Dim guolv_total As Byte = 0
		Dim value As String = ""
		Dim guolv_star As String = ""
		For y = yuan_star To yuan_end - 1
			ReDim outline_star(0)
			outline_star(0) = ""
			guolv_star = ""
			guolv_red_jihe = ""
			qishu = ""
			guolv_total = 0
			' rb is a shared field, so it is overwritten for every line.
			rb = arrList(y).ToString.Split("|".ToCharArray())
			If rb.Length > 1 Then
				guolv_star = rb(1).ToString.Trim
				' Without a "|" part, outline_star stays the single empty string, so the pair loop
				' runs once with an empty outline_number and only the front numbers are filtered.
				outline_star = rb(1).ToString.Trim.Split(","c)
				' The trailing comma lets each pair be removed with Replace(pair & ","): "x,y"
				' becomes "x,y,", and removing "x," leaves "y,".
				guolv_red_jihe = rb(1).ToString.Trim & ","
			End If
			qishu = rb(0).ToString.Trim
			b = arrList(y).ToString.Split("| ".ToCharArray())
			' Byte.Parse below throws on any token that is not a number, including the empty token
			' produced by a doubled space.
			a = rb(0).ToString.Trim.Split(" ".ToCharArray())
			' Pair-level values are reset here, so tolerance errors are counted separately for
			' each pair.
			For pair_index = 0 To CShort(outline_star.Length - 1)
				error_num = 0
				guolv_num = 0
				outline_number = ""
				outline_number = outline_star(pair_index).Trim
				'过滤设置循环
				For k1 = 0 To guolv_select.Count - 1
					total = 0
					bbo1 = 0
					bbo = 0
					'各种过滤条件
					Select Case CInt(guolv_select(k1))
						Case 1
							For Each value In a
								If Byte.Parse(value) Mod 2 = 1 Then total += 1
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								' A pair is read as two two-digit numbers at positions 0 and 3, so
								' it must be at least five characters long.
								If Byte.Parse(outline_number.Substring(0, 2)) Mod 2 = 1 Then total += 1
								If Byte.Parse(outline_number.Substring(3, 2)) Mod 2 = 1 Then total += 1
							End If
						Case 2
							For Each value In a
								' Counts front numbers greater than 17.
								If Byte.Parse(value) > 17 Then total += 1
							Next
						Case 3
							For Each value In a
								total += Byte.Parse(value)
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then total += Byte.Parse(outline_number.Substring(0, 2)) + Byte.Parse(outline_number.Substring(3, 2))
						Case 4
							For Each value In a
								' Sums last digits, for example 12 and 25 give 2+5=7.
								total += Byte.Parse(value) Mod 10
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then total += Byte.Parse(outline_number.Substring(0, 2)) Mod 10 + Byte.Parse(outline_number.Substring(3, 2)) Mod 10
						Case 5
							For Each value In a
								If total < Byte.Parse(value) Then total = Byte.Parse(value)
							Next
						Case 6
							' 100 is above any two-digit number, so the first comparison always
							' replaces it.
							total = 100
							For Each value In a
								If total > Byte.Parse(value) Then total = Byte.Parse(value)
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								If total > Byte.Parse(outline_number.Substring(0, 2)) Then total = Byte.Parse(outline_number.Substring(0, 2))
								If total > Byte.Parse(outline_number.Substring(3, 2)) Then total = Byte.Parse(outline_number.Substring(3, 2))
							End If
						Case 7
							bbo1 = 0
							For Each value In a
								If Byte.Parse(value) Mod 2 <> 0 Then
									bbo1 += 1
									' Counts each odd number that continues a run of odds: 01 03
									' 05 08 gives run lengths 1,2,3 and so total 2.
									If bbo1 > 1 Then total += 1
								Else
									bbo1 = 0
								End If
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								' Back numbers only extend the count when the last front number
								' was odd.
								If bbo1 > 0 Then
									If Byte.Parse(outline_number.Substring(0, 2)) Mod 2 <> 0 Then total += 1
									If Byte.Parse(outline_number.Substring(3, 2)) Mod 2 <> 0 Then total += 1
								End If
							End If
						Case 8
							bbo = 0
							For Each value In a
								If Byte.Parse(value) Mod 2 = 0 Then
									bbo += 1
									If bbo > 1 Then total += 1
								Else
									bbo = 0
								End If
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								If bbo > 0 Then
									If Byte.Parse(outline_number.Substring(0, 2)) Mod 2 = 0 Then total += 1
									If Byte.Parse(outline_number.Substring(3, 2)) Mod 2 = 0 Then total += 1
								End If
							End If
						Case 9
							' Span is last minus first, which assumes the front numbers are sorted
							' ascending. A smaller first back number widens the span.
							total = Byte.Parse(a(a.Length - 1)) - Byte.Parse(a(0))
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								If Byte.Parse(outline_number.Substring(0, 2)) < Byte.Parse(a(0)) Then total = Byte.Parse(a(a.Length - 1)) - Byte.Parse(outline_number.Substring(0, 2))
							End If
						Case 10
							For bbo = 0 To a.Length - 2
								' Largest gap between neighbouring front numbers.
								If Math.Abs(CShort(Byte.Parse(a(bbo + 1)) - Byte.Parse(a(bbo)))) > total Then total = Math.Abs(CShort(Byte.Parse(a(bbo + 1)) - Byte.Parse(a(bbo))))
							Next
						Case 11
							total = 100
							For bbo = 0 To a.Length - 2
								' Smallest gap between neighbours, starting from the 100 sentinel.
								If Math.Abs(CShort(Byte.Parse(a(bbo + 1)) - Byte.Parse(a(bbo)))) < total Then total = Math.Abs(Byte.Parse(a(bbo + 1)) - Val(a(bbo)))
							Next
						Case 12
							value = ""
							For bbo = 0 To a.Length - 2
								For bbo1 = bbo + 1 To a.Length - 1
									' Differences are formatted as two digits so that the string
									' sort below puts equal values next to each other.
									value &= " " & Math.Abs(CShort(Byte.Parse(a(bbo1)) - Byte.Parse(a(bbo)))).ToString("00")
								Next
							Next
							arrResult2 = Trim(value).Split(" "c)
							Array.Sort(arrResult2)
							total = arrResult2.Length
							For bbo = 0 To arrResult2.Length - 2
								' Each equal adjacent entry removes a duplicate: 01 03 05 gives
								' 02,04,02, sorted 02,02,04, so 3-1=2 distinct differences.
								If arrResult2(bbo + 1) = arrResult2(bbo) Then total -= 1
							Next
						Case 13
							For bbo = 0 To a.Length - 2
								If Math.Abs(CShort(Byte.Parse(a(bbo + 1)) - Byte.Parse(a(bbo)))) = 1 Then total += 1
							Next
						Case 14
							bbo = 0
							For bbo1 = 0 To a.Length - 2
								If Math.Abs(CShort(Byte.Parse(a(bbo1 + 1)) - Byte.Parse(a(bbo1)))) = 1 Then
									' Counts runs of consecutive numbers: 01 02 03 07 08 has gaps
									' 1,1,4,1, so one run closes at the gap of 4 and another at
									' the end, giving 2.
									bbo += 1
								Else
									If bbo > 0 Then total += 1
									bbo = 0
								End If
							Next
							If bbo > 0 Then total += 1
						Case 15
							value = ""
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								If Byte.Parse(outline_number.Substring(0, 2)) Mod 10 = Byte.Parse(outline_number.Substring(3, 2)) Mod 10 Then
									' When both back numbers end in the same digit, that digit is
									' stored once.
									value = Byte.Parse(outline_number.Substring(0, 2)) Mod 10
								Else
									value = (Byte.Parse(outline_number.Substring(0, 2)) Mod 10) & (Byte.Parse(outline_number.Substring(3, 2)) Mod 10)
								End If
							End If
							For bbo = 0 To a.Length - 1
								' Adds each new last digit, so total becomes the count of distinct
								' last digits, e.g. 11 21 35 gives "15" and 2.
								If value.IndexOf(CStr(Byte.Parse(a(bbo)) Mod 10)) = -1 Then value &= Byte.Parse(a(bbo)) Mod 10
							Next
							total = value.Length
						Case 16
							For bbo = 0 To a.Length - 2
								' For ascending numbers the gap sum equals last minus first.
								total += Math.Abs(Val(a(bbo + 1)) - Val(a(bbo)))
							Next
						Case 17
							For Each value In a
								' red_yilou is indexed by number minus one.
								total += red_yilou(Byte.Parse(value) - 1)
							Next
						Case 18
							total = Val(a(0))
							For bbo1 = 0 To a.Length - 2
								total += Val(a(bbo1 + 1))
								' bbo accumulates the gap sum as a Byte, so it must stay at or
								' below 255.
								bbo = CByte(bbo + Math.Abs(Val(a(bbo1 + 1)) - Val(a(bbo1))))
							Next
							' Sum divided by gap sum: 01 05 10 gives 16/9, rounded to 1.78.
							total = Math.Round(total / bbo, 2)
						Case 19
							For bbo1 = 0 To a.Length - 2
								For bbo = bbo1 + 1 To a.Length - 1
									total += Math.Abs(Val(a(bbo)) - Val(a(bbo1)))
								Next
							Next
							' Sum of all pairwise distances divided by the span: 01 05 10 gives
							' (4+9+5)/9=2.
							total = Math.Round(total / (Val(a(a.Length - 1)) - Val(a(0))), 2)
						Case 20
							bbo1 = 0
							For Each value In a
								total += red_yilou(Byte.Parse(value) - 1)
								If bbo1 < red_yilou(Byte.Parse(value) - 1) Then bbo1 = CByte(red_yilou(Byte.Parse(value) - 1))
							Next
							' Sum of red_yilou values divided by their largest value, which is
							' held in a Byte.
							total = Math.Round(total / bbo1, 2)
						Case 21
							For bbo1 = 0 To a.Length - 1
								' Counts numbers not in red_kjhm whose neighbour one above or one
								' below, written as two digits, is in it.
								If Array.IndexOf(red_kjhm, a(bbo1)) = -1 And (Array.IndexOf(red_kjhm, Val(a(bbo1) + 1).ToString("00")) <> -1 Or Array.IndexOf(red_kjhm, Val(a(bbo1) - 1).ToString("00")) <> -1) Then total += 1
							Next
						Case 22
							For bbo1 = 0 To a.Length - 1
								' Counts front numbers absent from red_kjhm, and the next case
								' counts those present.
								If Array.IndexOf(red_kjhm, a(bbo1)) = -1 Then total += 1
							Next
						Case 23
							For bbo1 = 0 To a.Length - 1
								If Array.IndexOf(red_kjhm, a(bbo1)) <> -1 Then total += 1
							Next
						Case 24
							For bbo1 = 0 To a.Length - 1
								' Counts front numbers found in zhishuo_number.
								If zhishuo_number.IndexOf(a(bbo1)) <> -1 Then total += 1
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								If zhishuo_number.IndexOf(outline_number.Substring(3, 2)) <> -1 Then total += 1
								If zhishuo_number.IndexOf(outline_number.Substring(0, 2)) <> -1 Then total += 1
							End If
						Case 25
							For bbo1 = 0 To a.Length - 1
								If Val(a(bbo1)) Mod 2 = 0 Then
									total += Val(a(bbo1)) Mod 10
								Else
									' Even last digits add and odd ones subtract, and the absolute
									' value is taken at the end: 12 and 25 give 2-5, so 3.
									total -= Val(a(bbo1)) Mod 10
								End If
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								If Val(outline_number.Substring(0, 2)) Mod 2 = 0 Then
									total += Val(outline_number.Substring(0, 2)) Mod 10
								Else
									total -= Val(outline_number.Substring(0, 2)) Mod 10
								End If
								If Val(outline_number.Substring(3, 2)) Mod 2 = 0 Then
									total += Val(outline_number.Substring(3, 2)) Mod 10
								Else
									total -= Val(outline_number.Substring(3, 2)) Mod 10
								End If
							End If
							total = Math.Abs(total)
						Case 26
							For bbo1 = 0 To a.Length - 1
								If Val(a(bbo1)) Mod 2 = 0 Then
									' Same as the previous case but using whole numbers instead of
									' last digits.
									total += Val(a(bbo1))
								Else
									total -= Val(a(bbo1))
								End If
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								If Val(outline_number.Substring(0, 2)) Mod 2 = 0 Then
									total += Val(outline_number.Substring(0, 2))
								Else
									total -= Val(outline_number.Substring(0, 2))
								End If
								If Val(outline_number.Substring(3, 2)) Mod 2 = 0 Then
									total += Val(outline_number.Substring(3, 2))
								Else
									total -= Val(outline_number.Substring(3, 2))
								End If
							End If
							total = Math.Abs(total)
						Case 27
							For bbo1 = 0 To a.Length - 1
								' Sum of odd numbers, and the next case sums even ones.
								If Val(a(bbo1)) Mod 2 = 1 Then total += Val(a(bbo1))
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								If Val(outline_number.Substring(0, 2)) Mod 2 = 1 Then total += Val(outline_number.Substring(0, 2))
								If Val(outline_number.Substring(3, 2)) Mod 2 = 1 Then total += Val(outline_number.Substring(3, 2))
							End If
						Case 28
							For bbo1 = 0 To a.Length - 1
								If Val(a(bbo1)) Mod 2 = 0 Then total += Val(a(bbo1))
							Next
							If outline_number <> "" And guolv_blue(k1) = "True" Then
								If Val(outline_number.Substring(0, 2)) Mod 2 = 0 Then total += Val(outline_number.Substring(0, 2))
								If Val(outline_number.Substring(3, 2)) Mod 2 = 0 Then total += Val(outline_number.Substring(3, 2))
							End If
						Case 29
							For bbo1 = 0 To a.Length - 1
								' Sum of numbers above 17, and the next case sums those below 18.
								If Val(a(bbo1)) > 17 Then total += Val(a(bbo1))
							Next
						Case 30
							For bbo1 = 0 To a.Length - 1
								If Val(a(bbo1)) < 18 Then total += Val(a(bbo1))
							Next
					End Select
					' A filter that cannot err (tolerance off, or guolv_error is "False") fails
					' immediately, while a tolerant filter only adds to error_num.
					If Val(guolv_min(k1)) > total Or Val(guolv_max(k1)) < total Then
						If guolv_error_yesno = False Or guolv_error(k1) = "False" Then
							guolv_num = 1
						Else
							error_num += 1
						End If
					End If
					' For a strict failure, a filter that uses back numbers drops only the current
					' pair and moves to the next one, and the line goes only when no pair is left.
					' A failing front-only filter rejects the whole line.
					If guolv_error_yesno = False Or guolv_error(k1) = "False" Then
						If outline_number <> "" And guolv_blue(k1) = "True" Then
							If guolv_num = 1 Then
								guolv_red_jihe = guolv_red_jihe.Replace(outline_number & ",", "")
								If guolv_red_jihe.Trim = "" Then
									guolv_total = 1
									Exit For
								End If
								Exit For
							End If
						Else
							If guolv_num = 1 Then
								guolv_total = 1
								Exit For
							End If
						End If
					Else
						' With tolerance, error_num counts this pair's failed filters. Exceeding
						' error_max drops at once; whether the pair or the ticket goes depends on
						' whether the current filter uses back numbers.
						If outline_number <> "" And guolv_blue(k1) = "True" Then
							If error_num > error_max Then
								guolv_red_jihe = guolv_red_jihe.Replace(outline_number & ",", "")
								If guolv_red_jihe.Trim = "" Then
									guolv_total = 1
									Exit For
								End If
								Exit For
							End If
						Else
							If error_num > error_max Then
								guolv_total = 1
								Exit For
							End If
						End If
					End If
					' With tolerance, staying below error_min after the last filter, whether or not
					' that filter may err, drops the pair, or the ticket when it has no back pair.
					If guolv_error_yesno = True And k1 = guolv_select.Count - 1 And error_num < error_min Then
						If outline_number <> "" Then
							guolv_red_jihe = guolv_red_jihe.Replace(outline_number & ",", "")
							If guolv_red_jihe.Trim = "" Then guolv_total = 1
						Else
							guolv_total = 1
						End If
					End If
				Next
				' Once the line is rejected, its remaining pairs are not checked.
				If guolv_total = 1 Then Exit For
			Next
			If guolv_error_yesno = True Then
				If guolv_total = 0 Then
					If guolv_star <> "" Then
						If guolv_red_jihe.Trim <> "" Then
							' Split of "x,y," yields three entries, so minus one counts the two
							' surviving pairs. The stored line drops the trailing comma.
							zhongzhushuo += guolv_red_jihe.Trim.Split(","c).Length - 1
							guolv_end.Add(qishu & "|" & guolv_red_jihe.Trim.Substring(0, guolv_red_jihe.Trim.Length - 1))
						Else
							' A line whose pairs were all removed counts as deleted.
							del_row = del_row + 1
						End If
					Else
						' A line without pairs counts as a single entry.
						zhongzhushuo += 1
						guolv_end.Add(qishu)
					End If
				Else
					del_row = del_row + 1
				End If
			Else
				If guolv_total = 0 Then
					If guolv_star <> "" Then
						If guolv_red_jihe.Trim <> "" Then
							' The non-tolerance path stores and counts survivors in the same way
							' as the tolerance path.
							zhongzhushuo += guolv_red_jihe.Trim.Split(","c).Length - 1
							guolv_end.Add(qishu & "|" & guolv_red_jihe.Trim.Substring(0, guolv_red_jihe.Trim.Length - 1))
						Else
							del_row = del_row + 1
						End If
					Else
						zhongzhushuo += 1
						guolv_end.Add(qishu)
					End If
				Else
					del_row = del_row + 1
				End If
			End If
		Next
	End Sub

End Class

''' <summary>
''' Holds one value per letter in its fields. Each scheme sub (one to six) overwrites them, sums
''' the text in Home.TX_InPut and writes the total to Home.LB_NumRe. Chars then reads the same
''' fields, so it shows subtotals for whichever scheme ran last.
''' </summary>
Public Class ClassMain
	''' <summary>
	''' Thirty-six Integer fields, one for each letter form the sums recognise. Every scheme sub
	''' assigns all thirty-six before it sums, so no value carries over from the scheme that ran
	''' before. Chars only reads them. Until a scheme sub runs, each field holds the Integer default
	''' of zero, so calling Chars first leaves every subtotal label blank. In every table set here
	''' the four alef forms share one value and hamza equals yahamza. Chars relies on this when it
	''' multiplies a grouped count by a single field.
	''' </summary>
	Dim elf1, elf2, elf3, elf4, hamza, wawhamza, yahamza, yakorsee, taaker, ba, jem, dal, ha, waw, zay, haa, ta, ya, kaf, lam, mem, _
non, sen, aen, fa, sad, qaf, ra, shen, taa, tha, ka, thal, dhad, za, gen As Integer
'الترقيم السنسكريتي
	Public Sub one()
		' The four alef forms get the same value in every scheme. That lets Chars multiply their
		' combined count by elf1 alone.
		elf1 = 111
		elf2 = 111
		elf3 = 111
		elf4 = 111
		hamza = 57
		wawhamza = 57
		yahamza = 57
		yakorsee = 11
		taaker = 6
		ba = 3
		jem = 53
		dal = 35
		ha = 6
		waw = 13
		zay = 18
		haa = 9
		ta = 10
		ya = 11
		kaf = 101
		lam = 71
		mem = 90
		non = 106
		sen = 120
		aen = 130
		fa = 81
		sad = 95
		qaf = 181
		ra = 201
		shen = 360
		taa = 401
		tha = 501
		ka = 601
		thal = 731
		dhad = 805
		za = 901
		gen = 1060
		' c holds one character at a time. NumRe is the running total; because it is local and set
		' to zero here, nothing builds up across calls.
		Dim c As String, i, NumRe As Integer
		NumRe = 0
		' Len of an empty box is 0, so the body never runs and the label receives 0. The text is
		' read from the control again on each pass rather than kept in a variable.
		For i = 1 To Len(Home.TX_InPut.Text)
			' Mid counts from one and returns a single UTF-16 character, so each letter is looked
			' up on its own. A letter typed as a base letter plus a separate combining mark
			' matches only the base.
			c = Mid(Home.TX_InPut.Text, i, 1)
			' The ElseIf chain adds at most one field per character. Anything not listed, such as
			' spaces, digits, Latin letters, tatweel or diacritics, falls through and adds
			' nothing.
			If c = "ا" Then
				NumRe += elf1
			ElseIf c = "أ" Then
				NumRe += elf2
			ElseIf c = "إ" Then
				NumRe += elf3
			ElseIf c = "آ" Then
				NumRe += elf4
			ElseIf c = "ء" Then
				NumRe += hamza
			ElseIf c = "ؤ" Then
				NumRe += wawhamza
			ElseIf c = "ئ" Then
				NumRe += yahamza
			ElseIf c = "ى" Then
				NumRe += yakorsee
			ElseIf c = "ة" Then
				NumRe += taaker
			ElseIf c = "ب" Then
				NumRe += ba
			ElseIf c = "ج" Then
				NumRe += jem
			ElseIf c = "د" Then
				NumRe += dal
			ElseIf c = "ه" Then
				NumRe += ha
			ElseIf c = "و" Then
				NumRe += waw
			ElseIf c = "ز" Then
				NumRe += zay
			ElseIf c = "ح" Then
				NumRe += haa
			ElseIf c = "ط" Then
				NumRe += ta
			ElseIf c = "ي" Then
				NumRe += ya
			ElseIf c = "ك" Then
				NumRe += kaf
			ElseIf c = "ل" Then
				NumRe += lam
			ElseIf c = "م" Then
				NumRe += mem
			ElseIf c = "ن" Then
				NumRe += non
			ElseIf c = "س" Then
				NumRe += sen
			ElseIf c = "ع" Then
				NumRe += aen
			ElseIf c = "ف" Then
				NumRe += fa
			ElseIf c = "ص" Then
				NumRe += sad
			ElseIf c = "ق" Then
				NumRe += qaf
			ElseIf c = "ر" Then
				NumRe += ra
			ElseIf c = "ش" Then
				NumRe += shen
			ElseIf c = "ت" Then
				NumRe += taa
			ElseIf c = "ث" Then
				NumRe += tha
			ElseIf c = "خ" Then
				NumRe += ka
			ElseIf c = "ذ" Then
				NumRe += thal
			ElseIf c = "ض" Then
				NumRe += dhad
			ElseIf c = "ظ" Then
				NumRe += za
			ElseIf c = "غ" Then
				NumRe += gen
			End If
		Next
		' The Integer total is converted to text for the label without an explicit cast. It
		' replaces whatever result the previous scheme left there.
		Home.LB_NumRe.Text = NumRe

	End Sub
	'الترقيم الفلسطيني
	Public Sub two()
		elf1 = 1
		elf2 = 1
		elf3 = 1
		elf4 = 1
		hamza = 1
		wawhamza = 1
		yahamza = 1
		' ى and ي both get 10 in this table, and ة gets 5 like ه.
		yakorsee = 10
		taaker = 5
		ba = 2
		jem = 3
		dal = 4
		ha = 5
		waw = 6
		zay = 7
		haa = 8
		ta = 9
		ya = 10
		kaf = 20
		lam = 30
		mem = 40
		non = 50
		' Worked trace for "سلام" with this table: 60 + 30 + 1 + 40 = 131.
		sen = 60
		aen = 70
		fa = 80
		sad = 90
		qaf = 100
		ra = 200
		shen = 300
		taa = 400
		tha = 500
		ka = 600
		thal = 700
		dhad = 800
		za = 900
		gen = 1000
		' The loop and the letter chain are the same in all six subs; only the field values set
		' above it differ.
		Dim c As String, i, NumRe As Integer
		NumRe = 0
		For i = 1 To Len(Home.TX_InPut.Text)
			c = Mid(Home.TX_InPut.Text, i, 1)
			If c = "ا" Then
				NumRe += elf1
			ElseIf c = "أ" Then
				NumRe += elf2
			ElseIf c = "إ" Then
				NumRe += elf3
			ElseIf c = "آ" Then
				NumRe += elf4
			ElseIf c = "ء" Then
				NumRe += hamza
			ElseIf c = "ؤ" Then
				NumRe += wawhamza
			ElseIf c = "ئ" Then
				NumRe += yahamza
			ElseIf c = "ى" Then
				NumRe += yakorsee
			ElseIf c = "ة" Then
				NumRe += taaker
			ElseIf c = "ب" Then
				NumRe += ba
			ElseIf c = "ج" Then
				NumRe += jem
			ElseIf c = "د" Then
				NumRe += dal
			ElseIf c = "ه" Then
				NumRe += ha
			ElseIf c = "و" Then
				NumRe += waw
			ElseIf c = "ز" Then
				NumRe += zay
			ElseIf c = "ح" Then
				NumRe += haa
			ElseIf c = "ط" Then
				NumRe += ta
			ElseIf c = "ي" Then
				NumRe += ya
			ElseIf c = "ك" Then
				NumRe += kaf
			ElseIf c = "ل" Then
				NumRe += lam
			ElseIf c = "م" Then
				NumRe += mem
			ElseIf c = "ن" Then
				NumRe += non
			ElseIf c = "س" Then
				NumRe += sen
			ElseIf c = "ع" Then
				NumRe += aen
			ElseIf c = "ف" Then
				NumRe += fa
			ElseIf c = "ص" Then
				NumRe += sad
			ElseIf c = "ق" Then
				NumRe += qaf
			ElseIf c = "ر" Then
				NumRe += ra
			ElseIf c = "ش" Then
				NumRe += shen
			ElseIf c = "ت" Then
				NumRe += taa
			ElseIf c = "ث" Then
				NumRe += tha
			ElseIf c = "خ" Then
				NumRe += ka
			ElseIf c = "ذ" Then
				NumRe += thal
			ElseIf c = "ض" Then
				NumRe += dhad
			ElseIf c = "ظ" Then
				NumRe += za
			ElseIf c = "غ" Then
				NumRe += gen
			End If
		Next
		Home.LB_NumRe.Text = NumRe
	End Sub
	'الترقيم المصري
	Public Sub three()
		elf1 = 1
		elf2 = 1
		elf3 = 1
		elf4 = 1
		hamza = 1
		wawhamza = 1
		yahamza = 1
		yakorsee = 10
		taaker = 5
		ba = 2
		jem = 3
		dal = 4
		ha = 5
		waw = 6
		zay = 7
		haa = 8
		ta = 9
		ya = 10
		kaf = 20
		lam = 30
		mem = 40
		non = 50
		' Differs from two only in sen, sad, shen, dhad, za and gen. With sen at 300, "سلام" now
		' sums to 300 + 30 + 1 + 40 = 371.
		sen = 300
		aen = 70
		fa = 80
		sad = 60
		qaf = 100
		ra = 200
		shen = 1000
		taa = 400
		tha = 500
		ka = 600
		thal = 700
		dhad = 90
		za = 800
		gen = 900
		Dim c As String, i, NumRe As Integer
		NumRe = 0
		For i = 1 To Len(Home.TX_InPut.Text)
			c = Mid(Home.TX_InPut.Text, i, 1)
			If c = "ا" Then
				NumRe += elf1
			ElseIf c = "أ" Then
				NumRe += elf2
			ElseIf c = "إ" Then
				NumRe += elf3
			ElseIf c = "آ" Then
				NumRe += elf4
			ElseIf c = "ء" Then
				NumRe += hamza
			ElseIf c = "ؤ" Then
				NumRe += wawhamza
			ElseIf c = "ئ" Then
				NumRe += yahamza
			ElseIf c = "ى" Then
				NumRe += yakorsee
			ElseIf c = "ة" Then
				NumRe += taaker
			ElseIf c = "ب" Then
				NumRe += ba
			ElseIf c = "ج" Then
				NumRe += jem
			ElseIf c = "د" Then
				NumRe += dal
			ElseIf c = "ه" Then
				NumRe += ha
			ElseIf c = "و" Then
				NumRe += waw
			ElseIf c = "ز" Then
				NumRe += zay
			ElseIf c = "ح" Then
				NumRe += haa
			ElseIf c = "ط" Then
				NumRe += ta
			ElseIf c = "ي" Then
				NumRe += ya
			ElseIf c = "ك" Then
				NumRe += kaf
			ElseIf c = "ل" Then
				NumRe += lam
			ElseIf c = "م" Then
				NumRe += mem
			ElseIf c = "ن" Then
				NumRe += non
			ElseIf c = "س" Then
				NumRe += sen
			ElseIf c = "ع" Then
				NumRe += aen
			ElseIf c = "ف" Then
				NumRe += fa
			ElseIf c = "ص" Then
				NumRe += sad
			ElseIf c = "ق" Then
				NumRe += qaf
			ElseIf c = "ر" Then
				NumRe += ra
			ElseIf c = "ش" Then
				NumRe += shen
			ElseIf c = "ت" Then
				NumRe += taa
			ElseIf c = "ث" Then
				NumRe += tha
			ElseIf c = "خ" Then
				NumRe += ka
			ElseIf c = "ذ" Then
				NumRe += thal
			ElseIf c = "ض" Then
				NumRe += dhad
			ElseIf c = "ظ" Then
				NumRe += za
			ElseIf c = "غ" Then
				NumRe += gen
			End If
		Next
		Home.LB_NumRe.Text = NumRe
	End Sub
	'الترقيم اليوناني
	Public Sub four()
		elf1 = 1
		elf2 = 1
		elf3 = 1
		elf4 = 1
		hamza = 1
		wawhamza = 1
		yahamza = 1
		yakorsee = 10
		taaker = 5
		ba = 2
		jem = 3
		dal = 4
		ha = 5
		waw = 6
		zay = 7
		haa = 8
		ta = 9
		ya = 10
		' From kaf onward every value is 10 or less, and sen, shen, ka and za are 0. Those four
		' letters add nothing to the total, and Chars shows their counts but leaves their subtotal
		' labels blank. "كتب" sums to 8 + 4 + 2 = 14.
		kaf = 8
		lam = 6
		mem = 4
		non = 2
		sen = 0
		aen = 10
		fa = 8
		sad = 6
		qaf = 4
		ra = 8
		shen = 0
		taa = 4
		tha = 8
		ka = 0
		thal = 4
		dhad = 8
		za = 0
		gen = 4
		Dim c As String, i, NumRe As Integer
		NumRe = 0
		For i = 1 To Len(Home.TX_InPut.Text)
			c = Mid(Home.TX_InPut.Text, i, 1)
			If c = "ا" Then
				NumRe += elf1
			ElseIf c = "أ" Then
				NumRe += elf2
			ElseIf c = "إ" Then
				NumRe += elf3
			ElseIf c = "آ" Then
				NumRe += elf4
			ElseIf c = "ء" Then
				NumRe += hamza
			ElseIf c = "ؤ" Then
				NumRe += wawhamza
			ElseIf c = "ئ" Then
				NumRe += yahamza
			ElseIf c = "ى" Then
				NumRe += yakorsee
			ElseIf c = "ة" Then
				NumRe += taaker
			ElseIf c = "ب" Then
				NumRe += ba
			ElseIf c = "ج" Then
				NumRe += jem
			ElseIf c = "د" Then
				NumRe += dal
			ElseIf c = "ه" Then
				NumRe += ha
			ElseIf c = "و" Then
				NumRe += waw
			ElseIf c = "ز" Then
				NumRe += zay
			ElseIf c = "ح" Then
				NumRe += haa
			ElseIf c = "ط" Then
				NumRe += ta
			ElseIf c = "ي" Then
				NumRe += ya
			ElseIf c = "ك" Then
				NumRe += kaf
			ElseIf c = "ل" Then
				NumRe += lam
			ElseIf c = "م" Then
				NumRe += mem
			ElseIf c = "ن" Then
				NumRe += non
			ElseIf c = "س" Then
				NumRe += sen
			ElseIf c = "ع" Then
				NumRe += aen
			ElseIf c = "ف" Then
				NumRe += fa
			ElseIf c = "ص" Then
				NumRe += sad
			ElseIf c = "ق" Then
				NumRe += qaf
			ElseIf c = "ر" Then
				NumRe += ra
			ElseIf c = "ش" Then
				NumRe += shen
			ElseIf c = "ت" Then
				NumRe += taa
			ElseIf c = "ث" Then
				NumRe += tha
			ElseIf c = "خ" Then
				NumRe += ka
			ElseIf c = "ذ" Then
				NumRe += thal
			ElseIf c = "ض" Then
				NumRe += dhad
			ElseIf c = "ظ" Then
				NumRe += za
			ElseIf c = "غ" Then
				NumRe += gen
			End If
		Next
		Home.LB_NumRe.Text = NumRe
	End Sub
	'الترقيم الرومي
	Public Sub five()
		elf1 = 1
		elf2 = 1
		elf3 = 1
		elf4 = 1
		hamza = 1
		wawhamza = 1
		yahamza = 1
		' ى drops to 3 here, matching ي. zay, aen and thal are 0, so they add nothing. "كتب" sums
		' to 6 + 1 + 2 = 9.
		yakorsee = 3
		taaker = 5
		ba = 2
		jem = 3
		dal = 4
		ha = 5
		waw = 6
		zay = 0
		haa = 1
		ta = 2
		ya = 3
		kaf = 6
		lam = 2
		mem = 5
		non = 1
		sen = 4
		aen = 0
		fa = 3
		sad = 6
		qaf = 2
		ra = 4
		shen = 6
		taa = 1
		tha = 3
		ka = 5
		thal = 0
		dhad = 2
		za = 4
		gen = 6
		Dim c As String, i, NumRe As Integer
		NumRe = 0
		For i = 1 To Len(Home.TX_InPut.Text)
			c = Mid(Home.TX_InPut.Text, i, 1)
			If c = "ا" Then
				NumRe += elf1
			ElseIf c = "أ" Then
				NumRe += elf2
			ElseIf c = "إ" Then
				NumRe += elf3
			ElseIf c = "آ" Then
				NumRe += elf4
			ElseIf c = "ء" Then
				NumRe += hamza
			ElseIf c = "ؤ" Then
				NumRe += wawhamza
			ElseIf c = "ئ" Then
				NumRe += yahamza
			ElseIf c = "ى" Then
				NumRe += yakorsee
			ElseIf c = "ة" Then
				NumRe += taaker
			ElseIf c = "ب" Then
				NumRe += ba
			ElseIf c = "ج" Then
				NumRe += jem
			ElseIf c = "د" Then
				NumRe += dal
			ElseIf c = "ه" Then
				NumRe += ha
			ElseIf c = "و" Then
				NumRe += waw
			ElseIf c = "ز" Then
				NumRe += zay
			ElseIf c = "ح" Then
				NumRe += haa
			ElseIf c = "ط" Then
				NumRe += ta
			ElseIf c = "ي" Then
				NumRe += ya
			ElseIf c = "ك" Then
				NumRe += kaf
			ElseIf c = "ل" Then
				NumRe += lam
			ElseIf c = "م" Then
				NumRe += mem
			ElseIf c = "ن" Then
				NumRe += non
			ElseIf c = "س" Then
				NumRe += sen
			ElseIf c = "ع" Then
				NumRe += aen
			ElseIf c = "ف" Then
				NumRe += fa
			ElseIf c = "ص" Then
				NumRe += sad
			ElseIf c = "ق" Then
				NumRe += qaf
			ElseIf c = "ر" Then
				NumRe += ra
			ElseIf c = "ش" Then
				NumRe += shen
			ElseIf c = "ت" Then
				NumRe += taa
			ElseIf c = "ث" Then
				NumRe += tha
			ElseIf c = "خ" Then
				NumRe += ka
			ElseIf c = "ذ" Then
				NumRe += thal
			ElseIf c = "ض" Then
				NumRe += dhad
			ElseIf c = "ظ" Then
				NumRe += za
			ElseIf c = "غ" Then
				NumRe += gen
			End If
		Next
		Home.LB_NumRe.Text = NumRe
	End Sub
	''' <summary>
	''' Builds the table from the Home text boxes instead of constants, then runs the same summing
	''' loop. A box that is blank or holds only whitespace sets its letter or letters to 0. Any
	''' other text is converted to Integer without an explicit cast, so text that is not a number
	''' raises an exception before any sum is written. One box can feed several fields.
	''' </summary>
	Public Sub six()
		' The ElseIf tests the opposite of the If, so exactly one branch runs, the same as a plain
		' Else.
		If String.IsNullOrWhiteSpace(Home.TX_1.Text) Then
			elf1 = 0
			elf2 = 0
			elf3 = 0
			elf4 = 0
		ElseIf String.IsNullOrWhiteSpace(Home.TX_1.Text) = False Then
			' TX_1 sets all four alef forms at once, which keeps them equal as Chars expects.
			' Numeric text with a fraction is rounded to an Integer by the implicit conversion.
			elf1 = Home.TX_1.Text
			elf2 = Home.TX_1.Text
			elf3 = Home.TX_1.Text
			elf4 = Home.TX_1.Text
		End If
		' Each letter from here on follows the same rule: a blank box gives 0, otherwise the box
		' text is converted.
		If String.IsNullOrWhiteSpace(Home.TX_2.Text) Then
			ba = 0
		Else
			ba = Home.TX_2.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_3.Text) Then
			jem = 0
		Else
			jem = Home.TX_3.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_4.Text) Then
			dal = 0
		Else
			dal = Home.TX_4.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_5.Text) Then
			ha = 0
		Else
			ha = Home.TX_5.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_6.Text) Then
			waw = 0
		Else
			waw = Home.TX_6.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_7.Text) Then
			zay = 0
		Else
			zay = Home.TX_7.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_8.Text) Then
			haa = 0
		Else
			haa = Home.TX_8.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_9.Text) Then
			ta = 0
		Else
			ta = Home.TX_9.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_10.Text) Then
			ya = 0
		Else
			ya = Home.TX_10.Text
		End If
		' TX_20 through TX_1000 feed kaf through gen in the same order as the field declaration.
		If String.IsNullOrWhiteSpace(Home.TX_20.Text) Then
			kaf = 0
		Else
			kaf = Home.TX_20.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_30.Text) Then
			lam = 0
		Else
			lam = Home.TX_30.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_40.Text) Then
			mem = 0
		Else
			mem = Home.TX_40.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_50.Text) Then
			non = 0
		Else
			non = Home.TX_50.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_60.Text) Then
			sen = 0
		Else
			sen = Home.TX_60.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_70.Text) Then
			aen = 0
		Else
			aen = Home.TX_70.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_80.Text) Then
			fa = 0
		Else
			fa = Home.TX_80.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_90.Text) Then
			sad = 0
		Else
			sad = Home.TX_90.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_100.Text) Then
			qaf = 0
		Else
			qaf = Home.TX_100.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_200.Text) Then
			ra = 0
		Else
			ra = Home.TX_200.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_300.Text) Then
			shen = 0
		Else
			shen = Home.TX_300.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_400.Text) Then
			taa = 0
		Else
			taa = Home.TX_400.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_500.Text) Then
			tha = 0
		Else
			tha = Home.TX_500.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_600.Text) Then
			ka = 0
		Else
			ka = Home.TX_600.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_700.Text) Then
			thal = 0
		Else
			thal = Home.TX_700.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_800.Text) Then
			dhad = 0
		Else
			dhad = Home.TX_800.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_900.Text) Then
			za = 0
		Else
			za = Home.TX_900.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_1000.Text) Then
			gen = 0
		Else
			gen = Home.TX_1000.Text
		End If
		' yahamza has no box of its own: it shares TX_1_0 with hamza, as in every fixed table.
		If String.IsNullOrWhiteSpace(Home.TX_1_0.Text) Then
			hamza = 0
			yahamza = 0
		Else
			hamza = Home.TX_1_0.Text
			yahamza = Home.TX_1_0.Text
		End If
		' TX_1_6 feeds wawhamza alone, TX_1_10 feeds yakorsee and TX_5_400 feeds taaker. None of
		' them shares a box with another field.
		If String.IsNullOrWhiteSpace(Home.TX_1_6.Text) Then
			wawhamza = 0
		Else
			wawhamza = Home.TX_1_6.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_1_10.Text) Then
			yakorsee = 0
		Else
			yakorsee = Home.TX_1_10.Text
		End If
		If String.IsNullOrWhiteSpace(Home.TX_5_400.Text) Then
			taaker = 0
		Else
			taaker = Home.TX_5_400.Text
		End If
		' Worked trace: with only TX_1 = "1" and TX_2 = "2" filled, "باب" sums to 2 + 1 + 2 = 5.
		' "سلام" sums to 1, because every other letter is 0.
		Dim c As String, i, NumRe As Integer
		NumRe = 0
		For i = 1 To Len(Home.TX_InPut.Text)
			c = Mid(Home.TX_InPut.Text, i, 1)
			If c = "ا" Then
				NumRe += elf1
			ElseIf c = "أ" Then
				NumRe += elf2
			ElseIf c = "إ" Then
				NumRe += elf3
			ElseIf c = "آ" Then
				NumRe += elf4
			ElseIf c = "ء" Then
				NumRe += hamza
			ElseIf c = "ؤ" Then
				NumRe += wawhamza
			ElseIf c = "ئ" Then
				NumRe += yahamza
			ElseIf c = "ى" Then
				NumRe += yakorsee
			ElseIf c = "ة" Then
				NumRe += taaker
			ElseIf c = "ب" Then
				NumRe += ba
			ElseIf c = "ج" Then
				NumRe += jem
			ElseIf c = "د" Then
				NumRe += dal
			ElseIf c = "ه" Then
				NumRe += ha
			ElseIf c = "و" Then
				NumRe += waw
			ElseIf c = "ز" Then
				NumRe += zay
			ElseIf c = "ح" Then
				NumRe += haa
			ElseIf c = "ط" Then
				NumRe += ta
			ElseIf c = "ي" Then
				NumRe += ya
			ElseIf c = "ك" Then
				NumRe += kaf
			ElseIf c = "ل" Then
				NumRe += lam
			ElseIf c = "م" Then
				NumRe += mem
			ElseIf c = "ن" Then
				NumRe += non
			ElseIf c = "س" Then
				NumRe += sen
			ElseIf c = "ع" Then
				NumRe += aen
			ElseIf c = "ف" Then
				NumRe += fa
			ElseIf c = "ص" Then
				NumRe += sad
			ElseIf c = "ق" Then
				NumRe += qaf
			ElseIf c = "ر" Then
				NumRe += ra
			ElseIf c = "ش" Then
				NumRe += shen
			ElseIf c = "ت" Then
				NumRe += taa
			ElseIf c = "ث" Then
				NumRe += tha
			ElseIf c = "خ" Then
				NumRe += ka
			ElseIf c = "ذ" Then
				NumRe += thal
			ElseIf c = "ض" Then
				NumRe += dhad
			ElseIf c = "ظ" Then
				NumRe += za
			ElseIf c = "غ" Then
				NumRe += gen
			End If
		Next
		Home.LB_NumRe.Text = NumRe
	End Sub
	''' <summary>
	''' For each of 32 letter groups, counts occurrences in TX_InPut and writes two labels: the bare
	''' count, and the count times the group's field from whichever scheme ran last. Each group
	''' makes its own full pass over the text. Labels whose value is zero get empty text instead of
	''' "0". Every recognised letter form belongs to exactly one group, so with non-negative values
	''' and unchanged input the shown subtotals add up to LB_NumRe.
	''' </summary>
	Public Sub Chars()
		' The counts are local and each is set to zero just before its loop, so nothing carries
		' over between calls.
		Dim Elf, Ba_Count, Jem_Count, Dal_Count, Ha_Count, Waw_Count, Zay_Count, Haa_Count, Ta_Count, Ya_Count, Kaf_Count, Lam_Count, Mem_Count, _
		Non_Count, Sen_Count, Aen_Count, Fa_Count, Sad_Count, Qaf_Count, Ra_Count, Shen_Count, Taa_Count, Tha_Count, Ka_Count, Thal_Count, Dhad_Count, Za_Count, Gen_Count, _
		Hamza_Count, WawHamza_Count, YaKorsee_Count, Taaker_Count As Integer
		' Each String holds the current character for its group. t is used by both the haa and aen
		' loops, and each loop assigns it before reading it.
		Dim e, b, j, d, h, w, z, t_, y, k_, l, m_, n, s, t, f, S_, q, r_, sh, t_t, t_h, k, t_l, d_, z_, g, _
		Hamzee, WawHamzee, YaKorseee, Taakere As String

		' الالف
		Elf = 0
		Dim i_Elf As Integer
		' The label updates sit inside the loop, so they are rewritten on every character and the
		' last pass leaves the final values. If TX_InPut is empty the body never runs, and the
		' labels keep what an earlier call wrote.
		For i_Elf = 1 To Len(Home.TX_InPut.Text)
			e = Mid(Home.TX_InPut.Text, i_Elf, 1)
			' All four alef forms add to one count, just as each adds its own equal field in the
			' scheme sums.
			If e = "ا" Then
				Elf += 1
			ElseIf e = "أ" Then
				Elf += 1
			ElseIf e = "إ" Then
				Elf += 1
			ElseIf e = "آ" Then
				Elf += 1
			End If
			' Multiplies by elf1 only, which matches the sums because every scheme gives elf1 to
			' elf4 the same value. With scheme one and "أبا", Elf is 2, LB_Elf shows 2 and LB_Elf_
			' shows 222.
			If Elf * elf1 > 0 Then
				Home.LB_Elf_.Text = Elf * elf1
			ElseIf Elf * elf1 = 0 Then
				Home.LB_Elf_.Text = ""
			End If
			If Elf > 0 Then
				Home.LB_Elf.Text = Elf
			ElseIf Elf = 0 Then
				Home.LB_Elf.Text = ""
			End If
		Next

		'البا
		Ba_Count = 0
		Dim a_Ba As Integer
		For a_Ba = 1 To Len(Home.TX_InPut.Text)
			b = Mid(Home.TX_InPut.Text, a_Ba, 1)
			If b = "ب" Then
				Ba_Count += 1
			End If
			' With scheme two and "باب", Ba_Count ends at 2 and LB_Ba_ shows 4.
			If Ba_Count * ba > 0 Then
				Home.LB_Ba_.Text = Ba_Count * ba
			ElseIf Ba_Count * ba = 0 Then
				Home.LB_Ba_.Text = ""
			End If

			If Ba_Count > 0 Then
				Home.LB_Ba.Text = Ba_Count
			ElseIf Ba_Count = 0 Then
				Home.LB_Ba.Text = ""
			End If
		Next


		' الجيم
		Jem_Count = 0
		Dim a_Jem As Integer
		For a_Jem = 1 To Len(Home.TX_InPut.Text)
			j = Mid(Home.TX_InPut.Text, a_Jem, 1)
			If j = "ج" Then
				Jem_Count += 1
			End If
			' The uppercase and lowercase label names differ, but VB identifiers ignore case, so
			' both refer to members of Home by the same rule.
			If Jem_Count * jem > 0 Then
				Home.LB_jem_.Text = Jem_Count * jem
			ElseIf Jem_Count * jem = 0 Then
				Home.LB_jem_.Text = ""
			End If

			If Jem_Count > 0 Then
				Home.LB_Jem.Text = Jem_Count
			ElseIf Jem_Count = 0 Then
				Home.LB_Jem.Text = ""
			End If
		Next

		'الدال
		Dal_Count = 0
		Dim a_Dal As Integer
		For a_Dal = 1 To Len(Home.TX_InPut.Text)
			d = Mid(Home.TX_InPut.Text, a_Dal, 1)
			If d = "د" Then
				Dal_Count += 1
			End If
			If Dal_Count * dal > 0 Then
				Home.LB_Dal_.Text = Dal_Count * dal
			ElseIf Dal_Count * dal = 0 Then
				Home.LB_Dal_.Text = ""
			End If

			If Dal_Count > 0 Then
				Home.LB_Dal.Text = Dal_Count
			ElseIf Dal_Count = 0 Then
				Home.LB_Dal.Text = ""
			End If
		Next

		'الهاء
		Ha_Count = 0
		Dim a_Ha As Integer
		For a_Ha = 1 To Len(Home.TX_InPut.Text)
			h = Mid(Home.TX_InPut.Text, a_Ha, 1)
			If h = "ه" Then
				Ha_Count += 1
			End If
			If Ha_Count * ha > 0 Then
				Home.LB_Ha_.Text = Ha_Count * ha
			ElseIf Ha_Count * ha = 0 Then
				Home.LB_Ha_.Text = ""
			End If

			If Ha_Count > 0 Then
				Home.LB_Ha.Text = Ha_Count
			ElseIf Ha_Count = 0 Then
				Home.LB_Ha.Text = ""
			End If
		Next


		' الواو
		Waw_Count = 0
		Dim a_Waw As Integer
		For a_Waw = 1 To Len(Home.TX_InPut.Text)
			w = Mid(Home.TX_InPut.Text, a_Waw, 1)
			If w = "و" Then
				Waw_Count += 1
			End If
			If Waw_Count * waw > 0 Then
				Home.LB_Waw_.Text = Waw_Count * waw
			ElseIf Waw_Count * waw = 0 Then
				Home.LB_Waw_.Text = ""
			End If

			If Waw_Count > 0 Then
				Home.LB_Waw.Text = Waw_Count
			ElseIf Waw_Count = 0 Then
				Home.LB_Waw.Text = ""
			End If
		Next

		' الزاي
		Zay_Count = 0
		Dim a_Zay As Integer
		For a_Zay = 1 To Len(Home.TX_InPut.Text)
			z = Mid(Home.TX_InPut.Text, a_Zay, 1)
			If z = "ز" Then
				Zay_Count += 1
			End If
			' Scheme five sets zay to 0, so after it this label stays blank even when ز appears.
			If Zay_Count * zay > 0 Then
				Home.LB_Zay_.Text = Zay_Count * zay
			ElseIf Zay_Count * zay = 0 Then
				Home.LB_Zay_.Text = ""
			End If

			If Zay_Count > 0 Then
				Home.LB_Zay.Text = Zay_Count
			ElseIf Zay_Count = 0 Then
				Home.LB_Zay.Text = ""
			End If
		Next

		' الحاء
		Haa_Count = 0
		Dim a_Haa As Integer
		For a_Haa = 1 To Len(Home.TX_InPut.Text)
			' Reuses t from the declaration list; the aen group below assigns it again before
			' reading, so the two groups keep separate counts.
			t = Mid(Home.TX_InPut.Text, a_Haa, 1)
			If t = "ح" Then
				Haa_Count += 1
			End If
			If Haa_Count * haa > 0 Then
				Home.LB_Haa_.Text = Haa_Count * haa
			ElseIf Haa_Count * haa = 0 Then
				Home.LB_Haa_.Text = ""
			End If

			If Haa_Count > 0 Then
				Home.LB_Haa.Text = Haa_Count
			ElseIf Haa_Count = 0 Then
				Home.LB_Haa.Text = ""
			End If
		Next

		' الطاء
		Ta_Count = 0
		Dim a_Ta As Integer
		For a_Ta = 1 To Len(Home.TX_InPut.Text)
			t_ = Mid(Home.TX_InPut.Text, a_Ta, 1)
			If t_ = "ط" Then
				Ta_Count += 1
			End If
			If Ta_Count * ta > 0 Then
				Home.LB_Ta_.Text = Ta_Count * ta
			ElseIf Ta_Count * ta = 0 Then
				Home.LB_Ta_.Text = ""
			End If

			If Ta_Count > 0 Then
				Home.LB_Ta.Text = Ta_Count
			ElseIf Ta_Count = 0 Then
				Home.LB_Ta.Text = ""
			End If
		Next
		'اليا
		Ya_Count = 0
		Dim a_Ya As Integer
		For a_Ya = 1 To Len(Home.TX_InPut.Text)
			y = Mid(Home.TX_InPut.Text, a_Ya, 1)
			If y = "ي" Then
				Ya_Count += 1
			End If
			' ي is counted here and ى in its own group further down, although every fixed table
			' gives both the same value.
			If Ya_Count * ya > 0 Then
				Home.LB_Ya_.Text = Ya_Count * ya
			ElseIf Ya_Count * ya = 0 Then
				Home.LB_Ya_.Text = ""
			End If

			If Ya_Count > 0 Then
				Home.LB_Ya.Text = Ya_Count
			ElseIf Ya_Count = 0 Then
				Home.LB_Ya.Text = ""
			End If
		Next

		' الكاف
		Kaf_Count = 0
		Dim a_Kaf As Integer
		For a_Kaf = 1 To Len(Home.TX_InPut.Text)
			k_ = Mid(Home.TX_InPut.Text, a_Kaf, 1)
			If k_ = "ك" Then
				Kaf_Count += 1
			End If
			If Kaf_Count * kaf > 0 Then
				Home.LB_Kaf_.Text = Kaf_Count * kaf
			ElseIf Kaf_Count * kaf = 0 Then
				Home.LB_Kaf_.Text = ""
			End If

			If Kaf_Count > 0 Then
				Home.LB_Kaf.Text = Kaf_Count
			ElseIf Kaf_Count = 0 Then
				Home.LB_Kaf.Text = ""
			End If
		Next

		' اللام
		Lam_Count = 0
		Dim a_Lam As Integer
		For a_Lam = 1 To Len(Home.TX_InPut.Text)
			l = Mid(Home.TX_InPut.Text, a_Lam, 1)
			If l = "ل" Then
				Lam_Count += 1
			End If
			If Lam_Count * lam > 0 Then
				Home.LB_Lam_.Text = Lam_Count * lam
			ElseIf Lam_Count * lam = 0 Then
				Home.LB_Lam_.Text = ""
			End If

			If Lam_Count > 0 Then
				Home.LB_Lam.Text = Lam_Count
			ElseIf Lam_Count = 0 Then
				Home.LB_Lam.Text = ""
			End If
		Next

		' الميم
		Mem_Count = 0
		Dim a_Mem As Integer
		For a_Mem = 1 To Len(Home.TX_InPut.Text)
			m_ = Mid(Home.TX_InPut.Text, a_Mem, 1)
			If m_ = "م" Then
				Mem_Count += 1
			End If
			If Mem_Count * mem > 0 Then
				Home.LB_Mem_.Text = Mem_Count * mem
			ElseIf Mem_Count * mem = 0 Then
				Home.LB_Mem_.Text = ""
			End If

			If Mem_Count > 0 Then
				Home.LB_Mem.Text = Mem_Count
			ElseIf Mem_Count = 0 Then
				Home.LB_Mem.Text = ""
			End If
		Next

		' النون
		Non_Count = 0
		Dim a_Non As Integer
		For a_Non = 1 To Len(Home.TX_InPut.Text)
			n = Mid(Home.TX_InPut.Text, a_Non, 1)
			If n = "ن" Then
				Non_Count += 1
			End If
			If Non_Count * non > 0 Then
				Home.LB_Non_.Text = Non_Count * non
			ElseIf Non_Count * non = 0 Then
				Home.LB_Non_.Text = ""
			End If

			If Non_Count > 0 Then
				Home.LB_Non.Text = Non_Count
			ElseIf Non_Count = 0 Then
				Home.LB_Non.Text = ""
			End If
		Next
		'السين
		Sen_Count = 0
		Dim a_Sen As Integer
		For a_Sen = 1 To Len(Home.TX_InPut.Text)
			s = Mid(Home.TX_InPut.Text, a_Sen, 1)
			If s = "س" Then
				Sen_Count += 1
			End If
			' Scheme four sets sen to 0, so this subtotal stays blank while LB_Sen still shows the
			' count.
			If Sen_Count * sen > 0 Then
				Home.LB_Sen_.Text = Sen_Count * sen
			ElseIf Sen_Count * sen = 0 Then
				Home.LB_Sen_.Text = ""
			End If

			If Sen_Count > 0 Then
				Home.LB_Sen.Text = Sen_Count
			ElseIf Sen_Count = 0 Then
				Home.LB_Sen.Text = ""
			End If
		Next

		' العين
		Aen_Count = 0
		Dim a_Aen As Integer
		For a_Aen = 1 To Len(Home.TX_InPut.Text)
			t = Mid(Home.TX_InPut.Text, a_Aen, 1)
			If t = "ع" Then
				Aen_Count += 1
			End If
			' Scheme five sets aen to 0, which blanks this subtotal the same way.
			If Aen_Count * aen > 0 Then
				Home.LB_Aen_.Text = Aen_Count * aen
			ElseIf Aen_Count * aen = 0 Then
				Home.LB_Aen_.Text = ""
			End If

			If Aen_Count > 0 Then
				Home.LB_Aen.Text = Aen_Count
			ElseIf Aen_Count = 0 Then
				Home.LB_Aen.Text = ""
			End If
		Next

		' الفاء
		Fa_Count = 0
		Dim a_Fa As Integer
		For a_Fa = 1 To Len(Home.TX_InPut.Text)
			f = Mid(Home.TX_InPut.Text, a_Fa, 1)
			If f = "ف" Then
				Fa_Count += 1
			End If
			If Fa_Count * fa > 0 Then
				Home.LB_Fa_.Text = Fa_Count * fa
			ElseIf Fa_Count * fa = 0 Then
				Home.LB_Fa_.Text = ""
			End If

			If Fa_Count > 0 Then
				Home.LB_Fa.Text = Fa_Count
			ElseIf Fa_Count = 0 Then
				Home.LB_Fa.Text = ""

			End If
		Next

		' الصاد
		Sad_Count = 0
		Dim a_Sad As Integer
		For a_Sad = 1 To Len(Home.TX_InPut.Text)
			S_ = Mid(Home.TX_InPut.Text, a_Sad, 1)
			If S_ = "ص" Then
				Sad_Count += 1
			End If
			If Sad_Count * sad > 0 Then
				Home.LB_Sad_.Text = Sad_Count * sad
			ElseIf Sad_Count * sad = 0 Then
				Home.LB_Sad_.Text = ""
			End If

			If Sad_Count > 0 Then
				Home.LB_Sad.Text = Sad_Count
			ElseIf Sad_Count = 0 Then
				Home.LB_Sad.Text = ""
			End If
		Next

		' القاف
		Qaf_Count = 0
		Dim a_Qaf As Integer
		For a_Qaf = 1 To Len(Home.TX_InPut.Text)
			q = Mid(Home.TX_InPut.Text, a_Qaf, 1)
			If q = "ق" Then
				Qaf_Count += 1
			End If
			If Qaf_Count * qaf > 0 Then
				Home.LB_Qaf_.Text = Qaf_Count * qaf
			ElseIf Qaf_Count * qaf = 0 Then
				Home.LB_Qaf_.Text = ""
			End If

			If Qaf_Count > 0 Then
				Home.LB_Qaf.Text = Qaf_Count
			ElseIf Qaf_Count = 0 Then
				Home.LB_Qaf.Text = ""
			End If
		Next

		' الراء
		Ra_Count = 0
		Dim a_Ra As Integer
		For a_Ra = 1 To Len(Home.TX_InPut.Text)
			r_ = Mid(Home.TX_InPut.Text, a_Ra, 1)
			If r_ = "ر" Then
				Ra_Count += 1
			End If
			If Ra_Count * ra > 0 Then
				Home.LB_Ra_.Text = Ra_Count * ra
			ElseIf Ra_Count * ra = 0 Then
				Home.LB_Ra_.Text = ""
			End If

			If Ra_Count > 0 Then
				Home.LB_Ra.Text = Ra_Count
			ElseIf Ra_Count = 0 Then
				Home.LB_Ra.Text = ""
			End If
		Next

		' الشين
		Shen_Count = 0
		Dim a_Shen As Integer
		For a_Shen = 1 To Len(Home.TX_InPut.Text)
			sh = Mid(Home.TX_InPut.Text, a_Shen, 1)
			If sh = "ش" Then
				Shen_Count += 1
			End If
			' shen is 0 in scheme four, so this product is 0 and the label is cleared.
			If Shen_Count * shen > 0 Then
				Home.LB_Shen_.Text = Shen_Count * shen
			ElseIf Shen_Count * shen = 0 Then
				Home.LB_Shen_.Text = ""
			End If

			If Shen_Count > 0 Then
				Home.LB_Shen.Text = Shen_Count
			ElseIf Shen_Count = 0 Then
				Home.LB_Shen.Text = ""
			End If
		Next

		' التاء
		Taa_Count = 0
		Dim a_Taa As Integer
		For a_Taa = 1 To Len(Home.TX_InPut.Text)
			t_t = Mid(Home.TX_InPut.Text, a_Taa, 1)
			If t_t = "ت" Then
				Taa_Count += 1
			End If
			If Taa_Count * taa > 0 Then
				Home.LB_Taa_.Text = Taa_Count * taa
			ElseIf Taa_Count * taa = 0 Then
				Home.LB_Taa_.Text = ""
			End If

			If Taa_Count > 0 Then
				Home.LB_Taa.Text = Taa_Count
			ElseIf Taa_Count = 0 Then
				Home.LB_Taa.Text = ""
			End If
		Next

		' الثاء
		Tha_Count = 0
		Dim a_Tha As Integer
		For a_Tha = 1 To Len(Home.TX_InPut.Text)
			t_h = Mid(Home.TX_InPut.Text, a_Tha, 1)
			If t_h = "ث" Then
				Tha_Count += 1
			End If
			If Tha_Count * tha > 0 Then
				Home.LB_Tha_.Text = Tha_Count * tha
			ElseIf Tha_Count * tha = 0 Then
				Home.LB_Tha_.Text = ""
			End If

			If Tha_Count > 0 Then
				Home.LB_Tha.Text = Tha_Count
			ElseIf Tha_Count = 0 Then
				Home.LB_Tha.Text = ""
			End If
		Next

		' الخاء
		Ka_Count = 0
		Dim a_Ka As Integer
		For a_Ka = 1 To Len(Home.TX_InPut.Text)
			k = Mid(Home.TX_InPut.Text, a_Ka, 1)
			If k = "خ" Then
				Ka_Count += 1
			End If
			' ka is 0 in scheme four and thal is 0 in scheme five. After either scheme, the
			' matching subtotal stays empty.
			If Ka_Count * ka > 0 Then
				Home.LB_Ka_.Text = Ka_Count * ka
			ElseIf Ka_Count * ka = 0 Then
				Home.LB_Ka_.Text = ""
			End If

			If Ka_Count > 0 Then
				Home.LB_Ka.Text = Ka_Count
			ElseIf Ka_Count = 0 Then
				Home.LB_Ka.Text = ""
			End If
		Next

		' الذال
		Thal_Count = 0
		Dim a_Thal As Integer
		For a_Thal = 1 To Len(Home.TX_InPut.Text)
			t_l = Mid(Home.TX_InPut.Text, a_Thal, 1)
			If t_l = "ذ" Then
				Thal_Count += 1
			End If
			If Thal_Count * thal > 0 Then
				Home.LB_Thal_.Text = Thal_Count * thal
			ElseIf Thal_Count * thal = 0 Then
				Home.LB_Thal_.Text = ""
			End If

			If Thal_Count > 0 Then
				Home.LB_Thal.Text = Thal_Count
			ElseIf Thal_Count = 0 Then
				Home.LB_Thal.Text = ""
			End If
		Next

		' الضاد
		Dhad_Count = 0
		Dim a_Dhad As Integer
		For a_Dhad = 1 To Len(Home.TX_InPut.Text)
			d_ = Mid(Home.TX_InPut.Text, a_Dhad, 1)
			If d_ = "ض" Then
				Dhad_Count += 1
			End If
			If Dhad_Count * dhad > 0 Then
				Home.LB_Dhad_.Text = Dhad_Count * dhad
			ElseIf Dhad_Count * dhad = 0 Then
				Home.LB_Dhad_.Text = ""
			End If

			If Dhad_Count > 0 Then
				Home.LB_Dhad.Text = Dhad_Count
			ElseIf Dhad_Count = 0 Then
				Home.LB_Dhad.Text = ""
			End If
		Next


		' الظاء
		Za_Count = 0
		Dim a_Za As Integer
		For a_Za = 1 To Len(Home.TX_InPut.Text)
			z_ = Mid(Home.TX_InPut.Text, a_Za, 1)
			If z_ = "ظ" Then
				Za_Count += 1
			End If
			' za is 0 in scheme four, so this subtotal is blank after that scheme.
			If Za_Count * za > 0 Then
				Home.LB_Za_.Text = Za_Count * za
			ElseIf Za_Count * za = 0 Then
				Home.LB_Za_.Text = ""
			End If

			If Za_Count > 0 Then
				Home.LB_Za.Text = Za_Count
			ElseIf Za_Count = 0 Then
				Home.LB_Za.Text = ""
			End If
		Next

		' الغين
		Gen_Count = 0
		Dim a_Gen As Integer
		For a_Gen = 1 To Len(Home.TX_InPut.Text)
			g = Mid(Home.TX_InPut.Text, a_Gen, 1)
			If g = "غ" Then
				Gen_Count += 1
			End If
			If Gen_Count * gen > 0 Then
				Home.LB_Gen_.Text = Gen_Count * gen
			ElseIf Gen_Count * gen = 0 Then
				Home.LB_Gen_.Text = ""
			End If

			If Gen_Count > 0 Then
				Home.LB_Gen.Text = Gen_Count
			ElseIf Gen_Count = 0 Then
				Home.LB_Gen.Text = ""
			End If
		Next

		' الهمزة
		Hamza_Count = 0
		Dim a_Hamza As Integer
		For a_Hamza = 1 To Len(Home.TX_InPut.Text)
			Hamzee = Mid(Home.TX_InPut.Text, a_Hamza, 1)
			' ء and ئ share one count, which is then multiplied by hamza. This matches the sums
			' because every scheme sets yahamza equal to hamza, including six through TX_1_0. With
			' scheme one, "ءئ" gives a count of 2 and a subtotal of 114.
			If Hamzee = "ء" Then
				Hamza_Count += 1
			ElseIf Hamzee = "ئ" Then
				Hamza_Count += 1
			End If
			If Hamza_Count * hamza > 0 Then
				Home.LB_Hamza_.Text = Hamza_Count * hamza
			ElseIf Hamza_Count * hamza = 0 Then
				Home.LB_Hamza_.Text = ""
			End If

			If Hamza_Count > 0 Then
				Home.LB_Hamza.Text = Hamza_Count
			ElseIf Hamza_Count = 0 Then
				Home.LB_Hamza.Text = ""
			End If
		Next

		'الواو المهموزة
		WawHamza_Count = 0
		Dim a_WawHamza As Integer
		For a_WawHamza = 1 To Len(Home.TX_InPut.Text)
			WawHamzee = Mid(Home.TX_InPut.Text, a_WawHamza, 1)
			' ؤ is counted apart from the other hamza forms and uses wawhamza, which scheme six
			' reads from its own box.
			If WawHamzee = "ؤ" Then
				WawHamza_Count += 1
			End If
			If WawHamza_Count * wawhamza > 0 Then
				Home.LB_WawHamza_.Text = WawHamza_Count * wawhamza
			ElseIf WawHamza_Count * wawhamza = 0 Then
				Home.LB_WawHamza_.Text = ""
			End If

			If WawHamza_Count > 0 Then
				Home.LB_WawHamza.Text = WawHamza_Count
			ElseIf WawHamza_Count = 0 Then
				Home.LB_WawHamza.Text = ""
			End If
		Next

		'الياء الكورسية
		YaKorsee_Count = 0
		Dim a_YaKorsee As Integer
		For a_YaKorsee = 1 To Len(Home.TX_InPut.Text)
			YaKorseee = Mid(Home.TX_InPut.Text, a_YaKorsee, 1)
			' Only ى is counted here, separately from ي.
			If YaKorseee = "ى" Then
				YaKorsee_Count += 1
			End If
			If YaKorsee_Count * yakorsee > 0 Then
				Home.LB_YaKorsee_.Text = YaKorsee_Count * yakorsee
			ElseIf YaKorsee_Count * yakorsee = 0 Then
				Home.LB_YaKorsee_.Text = ""
			End If

			If YaKorsee_Count > 0 Then
				Home.LB_YaKorsee.Text = YaKorsee_Count
			ElseIf YaKorsee_Count = 0 Then
				Home.LB_YaKorsee.Text = ""
			End If
		Next

		'التاء المربوطة
		Taaker_Count = 0
		Dim a_Taaker As Integer
		For a_Taaker = 1 To Len(Home.TX_InPut.Text)
			Taakere = Mid(Home.TX_InPut.Text, a_Taaker, 1)
			' Every fixed table gives ة the same value as ه, but each has its own count and
			' labels.
			If Taakere = "ة" Then
				Taaker_Count += 1
			End If
			' This is the last group. Once it finishes, every label pair reflects the same text
			' and the same scheme values that produced LB_NumRe, provided a scheme sub ran with
			' this text just before.
			If Taaker_Count * taaker > 0 Then
				Home.LB_Taaker_.Text = Taaker_Count * taaker
			ElseIf Taaker_Count * taaker = 0 Then
				Home.LB_Taaker_.Text = ""
			End If

			If Taaker_Count > 0 Then
				Home.LB_Taaker.Text = Taaker_Count
			ElseIf Taaker_Count = 0 Then
				Home.LB_Taaker.Text = ""
			End If
		Next
	End Sub

End Class

' Reads one of four rows of 32 check boxes on this form and packs their checked states into one
' 64-bit integer bit mask. GetMonth takes a row number and tests that row's boxes one by one. It
' adds a fixed power of two for each box that is checked and returns the total. The result
' reflects only the CheckState values at the moment of the call, so it must be read after the
' controls exist and show the user's current choices.
Namespace UniversalConfigTool
Partial Public Class MTimer
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Index picks which row is read: 0 reads the _CheckN_0 boxes, 1 reads _CheckN_1, 2 reads
	''' _CheckN_2 and 3 reads _CheckN_3. Index is passed ByRef but is only read and never assigned,
	''' so the caller's variable is left unchanged. The mask comes back as a Long, giving room for
	''' bit 31 without a sign problem.
	''' </summary>
	Private Function GetMonth(ByRef Index As Short) As Long
		' The total starts at zero and grows only through the Case branches. An Index outside 0 to
		' 3 matches no Case and returns 0, which is the same value as a valid row with no boxes
		' checked. A caller cannot tell these two situations apart from the return value.
		Dim ReturnValue As Long = 0

		' There is no Case Else, so an unexpected Index is silently ignored rather than raising an
		' error.
		Select Case Index
			' Row 0. Box N adds 2^(N-1), so box 1 sets bit 0 and box 32 sets bit 31. Each box adds
			' a different power of two and is tested only once, so the additions act like a
			' bitwise Or and never carry into another box's bit. For example, boxes 1, 3 and 32
			' checked gives 1 + 4 + 2147483648 = 2147483653.
			Case 0
				' Only CheckState.Checked counts. A box in the Indeterminate state compares
				' unequal here and adds nothing, exactly like Unchecked.
				If _Check1_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1
				If _Check2_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2
				If _Check3_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4
				If _Check4_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8
				If _Check5_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16
				If _Check6_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 32
				If _Check7_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 64
				If _Check8_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 128
				If _Check9_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 256
				If _Check10_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 512
				If _Check11_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1024
				If _Check12_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2048
				If _Check13_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4096
				If _Check14_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8192
				If _Check15_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16384
				' Box 16 sets bit 15. If boxes 1 through 16 are all checked and none above them,
				' the result is 65535, which fills the lower 16 bits.
				If _Check16_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 32768
				If _Check17_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 65536
				If _Check18_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 131072
				If _Check19_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 262144
				If _Check20_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 524288
				If _Check21_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1048576
				If _Check22_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2097152
				If _Check23_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4194304
				If _Check24_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8388608
				If _Check25_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16777216
				If _Check26_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 33554432
				If _Check27_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 67108864
				If _Check28_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 134217728
				If _Check29_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 268435456
				If _Check30_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 536870912
				If _Check31_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1073741824
				' 2147483648 is 2^31, one more than the largest Integer (2147483647). The literal
				' is therefore typed Long, and the sum is done in Long without overflow. With all
				' 32 boxes checked the result is 4294967295: every low 32 bits are set and the
				' upper 32 bits of the Long stay zero. Converting a value with this bit set to
				' Integer with CInt would throw an OverflowException, so callers should keep the
				' result as Long or an unsigned 32-bit type.
				If _Check32_0.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2147483648

			' Row 1 uses exactly the same weights as row 0, taken from the _CheckN_1 boxes. Any
			' change to the bit layout must be repeated in all four Case blocks so that every row
			' encodes box N at the same bit.
			Case 1
				If _Check1_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1
				If _Check2_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2
				If _Check3_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4
				If _Check4_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8
				If _Check5_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16
				If _Check6_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 32
				If _Check7_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 64
				If _Check8_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 128
				If _Check9_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 256
				If _Check10_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 512
				If _Check11_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1024
				If _Check12_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2048
				If _Check13_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4096
				If _Check14_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8192
				' Box 15 in this row adds 16384 (bit 14). Example: boxes 15 and 16 checked alone
				' give 16384 + 32768 = 49152.
				If _Check15_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16384
				If _Check16_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 32768
				If _Check17_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 65536
				If _Check18_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 131072
				If _Check19_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 262144
				If _Check20_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 524288
				If _Check21_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1048576
				If _Check22_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2097152
				If _Check23_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4194304
				If _Check24_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8388608
				If _Check25_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16777216
				If _Check26_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 33554432
				If _Check27_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 67108864
				If _Check28_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 134217728
				If _Check29_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 268435456
				If _Check30_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 536870912
				If _Check31_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1073741824
				If _Check32_1.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2147483648

			' Row 2, with the same weights taken from the _CheckN_2 boxes. Example: only boxes 2
			' and 17 checked gives 2 + 65536 = 65538.
			Case 2
				If _Check1_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1
				If _Check2_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2
				If _Check3_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4
				If _Check4_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8
				If _Check5_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16
				If _Check6_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 32
				If _Check7_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 64
				If _Check8_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 128
				If _Check9_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 256
				If _Check10_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 512
				If _Check11_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1024
				If _Check12_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2048
				If _Check13_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4096
				If _Check14_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8192
				If _Check15_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16384
				If _Check16_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 32768
				' Box 17 is the first box above the low 16 bits. Any result of 65536 or more
				' therefore means at least one box from 17 to 32 is checked in this row.
				If _Check17_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 65536
				If _Check18_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 131072
				If _Check19_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 262144
				If _Check20_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 524288
				If _Check21_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1048576
				If _Check22_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2097152
				If _Check23_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4194304
				If _Check24_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8388608
				If _Check25_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16777216
				If _Check26_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 33554432
				If _Check27_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 67108864
				If _Check28_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 134217728
				If _Check29_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 268435456
				If _Check30_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 536870912
				If _Check31_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1073741824
				If _Check32_2.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2147483648

			' Row 3 is the last row handled. An Index of 4 or more, or any negative Index, reaches
			' none of these branches.
			Case 3
				If _Check1_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1
				If _Check2_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2
				If _Check3_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4
				If _Check4_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8
				If _Check5_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16
				If _Check6_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 32
				If _Check7_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 64
				If _Check8_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 128
				If _Check9_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 256
				If _Check10_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 512
				If _Check11_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1024
				If _Check12_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2048
				If _Check13_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4096
				If _Check14_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8192
				If _Check15_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16384
				If _Check16_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 32768
				If _Check17_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 65536
				' Box 18 adds 131072 (bit 17). For example, boxes 1 and 18 checked give 131073.
				If _Check18_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 131072
				If _Check19_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 262144
				If _Check20_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 524288
				If _Check21_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1048576
				If _Check22_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2097152
				If _Check23_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 4194304
				If _Check24_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 8388608
				If _Check25_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 16777216
				If _Check26_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 33554432
				If _Check27_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 67108864
				If _Check28_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 134217728
				If _Check29_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 268435456
				If _Check30_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 536870912
				If _Check31_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 1073741824
				' As in the other rows, this last test adds the Long literal for bit 31. A row
				' with only box 32 checked returns 2147483648, which is larger than any Integer.
				If _Check32_3.CheckState = System.Windows.Forms.CheckState.Checked Then ReturnValue = ReturnValue + 2147483648

		End Select

		' Each box is tested once and addition does not depend on order, so the test sequence has
		' no effect on the result. The returned mask always lies between 0 and 4294967295. Bit N-1
		' is set exactly when box N of the selected row was Checked when the call was made.
		Return ReturnValue

	End Function

End Class
End Namespace

' Runs a form for one I/O module reached through the TCUSB48IO library. buttonOpen_Click opens the
' module by serial number, sixteen S buttons each flip one bit of a 16-bit output word, and a
' timer shows 32 input bits and 32 counter bytes. The form keeps the only copy of the output word
' in D_output: each S click flips one bit, sends the whole word, and flips the bit back if the
' library refuses the write. The timer is started only by a successful open, and a refused open
' closes the form. Every library call in the form passes module number 1, the same value Open
' passes as N.
Imports TCUSB48IODLL

Namespace DemoTCUSB48IO
Public Partial Class FrmTCUSB48IO
	
	''' <summary>
	''' Output word that was last accepted by TCUSB48IO_Output. Bit k-1 belongs to button S k, so S1
	''' is value 1 and S16 is value 32768. It starts at 0, which means every output is off until a
	''' button is clicked.
	''' </summary>
	Dim D_output As UInt16 = 0
	''' <summary>
	''' Holds the last return code, which buttonOpen_Click and the S buttons test.
	''' </summary>
	Dim err As Integer=0
	''' <summary>
	''' Set True after an accepted open and False after a refused one. In the refused case the form
	''' then closes.
	''' </summary>
	Dim ModuleOpened As Boolean = False
	
	
	Public Sub New()
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		Me.InitializeComponent()
	End Sub
	
	
	
	''' <summary>
	''' Opens module 1 with the serial number typed in TextBoxSN. If the open succeeds, the form
	''' switches to live mode: the box is reformatted, a refresh is sent, polling starts, and the
	''' button is disabled so the module is not opened twice. Any nonzero code closes the form.
	''' Codes 1 to 4 show a message first, and any other nonzero code closes the form with no
	''' message.
	''' </summary>
	Private Sub buttonOpen_Click(sender As Object, e As EventArgs) Handles buttonOpen.Click
		Dim SN As UInt32 = 0
		' Module number handed to OpenN. All later calls in the form pass the literal 1, so they
		' stay consistent only while this stays 1.
		Dim N As int32 = 1
   		
   		' A text that is not a whole number from 0 to 4294967295, for example an empty box, a
   		' negative number or letters, is reported as a wrong serial number, and the form stays
   		' open for another try.
   		If Not UInt32.TryParse(TextBoxSN.Text, SN) Then
   			MessageBox.Show("Numero de serie incorrect")
   			Exit Sub
   		End If
   		
		' The result goes into the shared err field. Here 0 means success, and 1 to 4 pick one of
		' the messages below.
		err = TCUSB48IO.TCUSB48IO_OpenN (N,SN)
		If err = 0 Then
			ModuleOpened = True
			' Rewrites the box as at least eight digits, padded with leading zeros. For example,
			' 42 becomes "00000042", and a nine-digit number is shown unchanged.
			TextBoxSN.Text = SN.ToString("00000000")
			TCUSB48IO.TCUSB48IO_Refresh(1)
			' The timer is enabled only here, so timer1_Tick never reads a module that has not
			' been opened.
			timer1.Enabled = true
			buttonOpen.Enabled = false
		Else
			ModuleOpened = False
			If err = 1 Then
				' Same text as the parse failure above. However, this path goes on to close the
				' form, while the parse failure leaves the form open.
				MessageBox.Show("Numero de serie incorrect")
			End If
			If err = 2 Then
				MessageBox.Show("N° de module incorrect")
			End If
			If err = 3 Then
				MessageBox.Show("Pas de module TC/USB-48IO détecté")
			End If
			If err = 4 Then
				MessageBox.Show("Module non initialisé")
			End If
			' Closing runs for any nonzero code, including codes that match none of the four
			' tests.
			Me.Close()
		End If
	End Sub

   	''' <summary>
   	''' Each S handler follows this pattern with its own bit. It flips the bit, writes the whole
   	''' 16-bit word to module 1, and stops with the bit restored if the write returns nonzero. Only
   	''' after an accepted write does it refresh and swap the button colour between Lime and Green.
   	''' </summary>
   	Private Sub Btn_S1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S1.Click
   		' Xor with 1 flips only bit 0. Starting from 5, it gives 4, and a second click gives 5
   		' again. Both operands fit in 16 bits, so Convert.ToUInt16 never overflows here or in the
   		' other S handlers.
   		D_output=Convert.ToUInt16(D_output xor 1)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		' A refused word, for example 4 before Open!, leaves the board as it was: the bit is put
   		' back and the colour kept.
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 1) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		' The colour flips independently of the bit value. It therefore follows the output only as
   		' long as each accepted click changes both together.
   		If (Btn_S1.BackColor = Color.Lime) Then
   			Btn_S1.BackColor = Color.Green
   		Else
   			Btn_S1.BackColor = Color.Lime
   		End If
   	End Sub

   	''' <summary>
   	''' S2 works like S1 on bit 1 (value 2). For example, 0 becomes 2, and the word is sent with all
   	''' other bits unchanged.
   	''' </summary>
   	Private Sub Btn_S2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S2.Click
   		D_output=Convert.ToUInt16(D_output xor 2)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		' Xor is its own inverse, so applying 2 again restores exactly the word the module last
   		' accepted.
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 2) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S2.BackColor = Color.Lime) Then
   			Btn_S2.BackColor = Color.Green
   		Else
   			Btn_S2.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S3.Click
   		D_output=Convert.ToUInt16(D_output xor 4)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 4) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S3.BackColor = Color.Lime) Then
   			Btn_S3.BackColor = Color.Green
   		Else
   			Btn_S3.BackColor = Color.Lime
   		End If
   	End Sub

   	''' <summary>
   	''' S4 works on bit 3 (value 8). With S1 and S2 already on (3), a click sends 11.
   	''' </summary>
   	Private Sub Btn_S4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S4.Click
   		D_output=Convert.ToUInt16(D_output xor 8)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 8) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S4.BackColor = Color.Lime) Then
   			Btn_S4.BackColor = Color.Green
   		Else
   			Btn_S4.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S5.Click
   		D_output=Convert.ToUInt16(D_output xor 16)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 16) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S5.BackColor = Color.Lime) Then
   			Btn_S5.BackColor = Color.Green
   		Else
   			Btn_S5.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S6.Click
   		D_output=Convert.ToUInt16(D_output xor 32)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 32) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S6.BackColor = Color.Lime) Then
   			Btn_S6.BackColor = Color.Green
   		Else
   			Btn_S6.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S7.Click
   		D_output=Convert.ToUInt16(D_output xor 64)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 64) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S7.BackColor = Color.Lime) Then
   			Btn_S7.BackColor = Color.Green
   		Else
   			Btn_S7.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S8.Click
   		D_output=Convert.ToUInt16(D_output xor 128)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 128) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S8.BackColor = Color.Lime) Then
   			Btn_S8.BackColor = Color.Green
   		Else
   			Btn_S8.BackColor = Color.Lime
   		End If
   	End Sub

   	''' <summary>
   	''' S9 is the first button in the upper byte (value 256). Setting it alone sends 256, which
   	''' leaves the lower eight outputs as they were.
   	''' </summary>
   	Private Sub Btn_S9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S9.Click
   		D_output=Convert.ToUInt16(D_output xor 256)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 256) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S9.BackColor = Color.Lime) Then
   			Btn_S9.BackColor = Color.Green
   		Else
   			Btn_S9.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S10.Click
   		D_output=Convert.ToUInt16(D_output xor 512)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 512) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S10.BackColor = Color.Lime) Then
   			Btn_S10.BackColor = Color.Green
   		Else
   			Btn_S10.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S11.Click
   		D_output=Convert.ToUInt16(D_output xor 1024)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 1024) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S11.BackColor = Color.Lime) Then
   			Btn_S11.BackColor = Color.Green
   		Else
   			Btn_S11.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S12.Click
   		D_output=Convert.ToUInt16(D_output xor 2048)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 2048) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S12.BackColor = Color.Lime) Then
   			Btn_S12.BackColor = Color.Green
   		Else
   			Btn_S12.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S13.Click
   		D_output=Convert.ToUInt16(D_output xor 4096)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 4096) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S13.BackColor = Color.Lime) Then
   			Btn_S13.BackColor = Color.Green
   		Else
   			Btn_S13.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S14.Click
   		D_output=Convert.ToUInt16(D_output xor 8192)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 8192) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S14.BackColor = Color.Lime) Then
   			Btn_S14.BackColor = Color.Green
   		Else
   			Btn_S14.BackColor = Color.Lime
   		End If
   	End Sub

   	Private Sub Btn_S15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S15.Click
   		D_output=Convert.ToUInt16(D_output xor 16384)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 16384) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S15.BackColor = Color.Lime) Then
   			Btn_S15.BackColor = Color.Green
   		Else
   			Btn_S15.BackColor = Color.Lime
   		End If
   	End Sub

   	''' <summary>
   	''' S16 works on the top bit (value 32768). With all sixteen outputs on, the word is 65535, and
   	''' this click sends 32767.
   	''' </summary>
   	Private Sub Btn_S16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S16.Click
   		D_output=Convert.ToUInt16(D_output xor 32768)
   		err = TCUSB48IO.TCUSB48IO_Output(1, D_output)
   		If err <> 0 Then D_output = Convert.ToUInt16(D_output Xor 32768) : Exit Sub
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		If (Btn_S16.BackColor = Color.Lime) Then
   			Btn_S16.BackColor = Color.Green
   		Else
   			Btn_S16.BackColor = Color.Lime
   		End If
   	End Sub


   	''' <summary>
   	''' Polls module 1 on each tick. It sends a refresh, reads all 32 input bits in one word, then
   	''' reads 32 counter bytes one at a time into Txt_E1 to Txt_E32. Finally it colours Btn_E1 to
   	''' Btn_E32 Lime for a set bit and Green for a clear one. None of these return codes are stored,
   	''' so err keeps the last Open or Output result.
   	''' </summary>
   	Private Sub timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer1.Tick
   		' Thirty-two bits, one per input. Bit k-1 belongs to E k.
   		Dim D_intput As UInt32=0
   		' A single byte, reused for all 32 counter reads, so each text box shows 0 to 255. Each
   		' text box is filled right after its own call, before the next call reuses the variable.
   		Dim Exti_intput As Byte = 0
   		' Sends the same refresh call that Open and each accepted output make. It is sent before
   		' the reads on every tick.
   		TCUSB48IO.TCUSB48IO_Refresh(1)
   		' All 32 input states come back in this one word. The tests below read only this copy, so
   		' every button on a tick reflects the same instant.
   		TCUSB48IO.TCUSB48IO_Input(1, D_intput)
   		' The second argument selects the counter, from 1 to 32, and its value lands in
   		' Exti_intput before the matching text box is set.
   		TCUSB48IO.TCUSB48IO_Counter(1, 1, Exti_intput)
		Txt_E1.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 2, Exti_intput)
		Txt_E2.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 3, Exti_intput)
		Txt_E3.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 4, Exti_intput)
		Txt_E4.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 5, Exti_intput)
		Txt_E5.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 6, Exti_intput)
		Txt_E6.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 7, Exti_intput)
		Txt_E7.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 8, Exti_intput)
		Txt_E8.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 9, Exti_intput)
		Txt_E9.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 10, Exti_intput)
		Txt_E10.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 11, Exti_intput)
		Txt_E11.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 12, Exti_intput)
		Txt_E12.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 13, Exti_intput)
		Txt_E13.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 14, Exti_intput)
		Txt_E14.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 15, Exti_intput)
		Txt_E15.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 16, Exti_intput)
		Txt_E16.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 17, Exti_intput)
		Txt_E17.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 18, Exti_intput)
		Txt_E18.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 19, Exti_intput)
		Txt_E19.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 20, Exti_intput)
		Txt_E20.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 21, Exti_intput)
		Txt_E21.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 22, Exti_intput)
		Txt_E22.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 23, Exti_intput)
		Txt_E23.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 24, Exti_intput)
		Txt_E24.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 25, Exti_intput)
		Txt_E25.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 26, Exti_intput)
		Txt_E26.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 27, Exti_intput)
		Txt_E27.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 28, Exti_intput)
		Txt_E28.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 29, Exti_intput)
		Txt_E29.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 30, Exti_intput)
		Txt_E30.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 31, Exti_intput)
		Txt_E31.Text = Convert.ToString(Exti_intput)
   		TCUSB48IO.TCUSB48IO_Counter(1, 32, Exti_intput)
		' Txt_E32 is the last text box filled on a tick.
		Txt_E32.Text = Convert.ToString(Exti_intput)

		' Mask tests start here, one per input, each with the next power of two. For example,
		' D_intput = 5 sets E1 and E3 to Lime and leaves the others Green.
		If ((D_intput And 1) >0) Then
			Btn_E1.BackColor = Color.Lime
		Else
			Btn_E1.BackColor = Color.Green
		End If

		If ((D_intput And 2) >0) Then
			Btn_E2.BackColor = Color.Lime
		Else
			Btn_E2.BackColor = Color.Green
		End If

		If ((D_intput And 4) >0) Then
			Btn_E3.BackColor = Color.Lime
		Else
			Btn_E3.BackColor = Color.Green
		End If

		If ((D_intput And 8) >0) Then
			Btn_E4.BackColor = Color.Lime
		Else
			Btn_E4.BackColor = Color.Green
		End If

		If ((D_intput And 16) >0) Then
			Btn_E5.BackColor = Color.Lime
		Else
			Btn_E5.BackColor = Color.Green
		End If

		If ((D_intput And 32) >0) Then
			Btn_E6.BackColor = Color.Lime
		Else
			Btn_E6.BackColor = Color.Green
		End If

		If ((D_intput And 64) >0) Then
			Btn_E7.BackColor = Color.Lime
		Else
			Btn_E7.BackColor = Color.Green
		End If

		If ((D_intput And 128) >0) Then
			Btn_E8.BackColor = Color.Lime
		Else
			Btn_E8.BackColor = Color.Green
		End If

		If ((D_intput And 256) >0) Then
			Btn_E9.BackColor = Color.Lime
		Else
			Btn_E9.BackColor = Color.Green
		End If

		If ((D_intput And 512) >0) Then
			Btn_E10.BackColor = Color.Lime
		Else
			Btn_E10.BackColor = Color.Green
		End If

		If ((D_intput And 1024) >0) Then
			Btn_E11.BackColor = Color.Lime
		Else
			Btn_E11.BackColor = Color.Green
		End If

		If ((D_intput And 2048) >0) Then
			Btn_E12.BackColor = Color.Lime
		Else
			Btn_E12.BackColor = Color.Green
		End If

		If ((D_intput And 4096) >0) Then
			Btn_E13.BackColor = Color.Lime
		Else
			Btn_E13.BackColor = Color.Green
		End If

		If ((D_intput And 8192) >0) Then
			Btn_E14.BackColor = Color.Lime
		Else
			Btn_E14.BackColor = Color.Green
		End If

		If ((D_intput And 16384) >0) Then
			Btn_E15.BackColor = Color.Lime
		Else
			Btn_E15.BackColor = Color.Green
		End If

		If ((D_intput And 32768) >0) Then
			Btn_E16.BackColor = Color.Lime
		Else
			Btn_E16.BackColor = Color.Green
		End If

		' E17 is the first input above the low 16 bits (mask 65536, which is 2 to the 16th power).
		If ((D_intput And 65536) >0) Then
			Btn_E17.BackColor = Color.Lime
		Else
			Btn_E17.BackColor = Color.Green
		End If

		If ((D_intput And 131072) >0) Then
			Btn_E18.BackColor = Color.Lime
		Else
			Btn_E18.BackColor = Color.Green
		End If

		If ((D_intput And 262144) >0) Then
			Btn_E19.BackColor = Color.Lime
		Else
			Btn_E19.BackColor = Color.Green
		End If

		If ((D_intput And 524288) >0) Then
			Btn_E20.BackColor = Color.Lime
		Else
			Btn_E20.BackColor = Color.Green
		End If

		If ((D_intput And 1048576) >0) Then
			Btn_E21.BackColor = Color.Lime
		Else
			Btn_E21.BackColor = Color.Green
		End If

		If ((D_intput And 2097152) >0) Then
			Btn_E22.BackColor = Color.Lime
		Else
			Btn_E22.BackColor = Color.Green
		End If

		If ((D_intput And 4194304) >0) Then
			Btn_E23.BackColor = Color.Lime
		Else
			Btn_E23.BackColor = Color.Green
		End If

		If ((D_intput And 8388608) >0) Then
			Btn_E24.BackColor = Color.Lime
		Else
			Btn_E24.BackColor = Color.Green
		End If

		' E25 starts the top byte of the input word, with mask 16777216 (2 to the 24th power).
		If ((D_intput And 16777216) >0) Then
			Btn_E25.BackColor = Color.Lime
		Else
			Btn_E25.BackColor = Color.Green
		End If

		If ((D_intput And 33554432) >0) Then
			Btn_E26.BackColor = Color.Lime
		Else
			Btn_E26.BackColor = Color.Green
		End If

		If ((D_intput And 67108864) >0) Then
			Btn_E27.BackColor = Color.Lime
		Else
			Btn_E27.BackColor = Color.Green
		End If

		If ((D_intput And 134217728) >0) Then
			Btn_E28.BackColor = Color.Lime
		Else
			Btn_E28.BackColor = Color.Green
		End If

		If ((D_intput And 268435456) >0) Then
			Btn_E29.BackColor = Color.Lime
		Else
			Btn_E29.BackColor = Color.Green
		End If

		If ((D_intput And 536870912) >0) Then
			Btn_E30.BackColor = Color.Lime
		Else
			Btn_E30.BackColor = Color.Green
		End If

		If ((D_intput And 1073741824) >0) Then
			Btn_E31.BackColor = Color.Lime
		Else
			Btn_E31.BackColor = Color.Green
		End If

		' The hex literal &H80000000 is an Integer, so it is negative. Against the UInt32 both
		' operands widen to Long before the And. A set bit 31 still yields 2147483648, which
		' passes the test for greater than 0.
		If ((D_intput And &H80000000) >0) Then
			Btn_E32.BackColor = Color.Lime
		Else
			Btn_E32.BackColor = Color.Green
		End If

   	End Sub
End Class
End Namespace

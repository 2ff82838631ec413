Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FrmTCUSB48IOTests
	Implements IDisposable

	''' <summary>
	''' Lets reflection reach the form's non-public members: its controls, timer1_Tick, and the
	''' message box's text field.
	''' </summary>
	Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
	ReadOnly form As DemoTCUSB48IO.FrmTCUSB48IO

	' Connects a board with a 4-digit serial, opens module 1 with every output at 0, then shows the form.
	Public Sub New()
		Dim serial As UInt32 = 0
		Environment.SetEnvironmentVariable("TCUSB48IO_SERIAL", "1234")
		TCUSB48IOx64.TCUSB48IO_OpenN(1, serial)
		TCUSB48IOx64.TCUSB48IO_Output(1, 0)
		TCUSB48IOx64.TCUSB48IO_Refresh(1)
		form = New DemoTCUSB48IO.FrmTCUSB48IO()
		form.Show()
		Application.DoEvents()
	End Sub

	Public Sub Dispose() Implements IDisposable.Dispose
		form.Dispose()
	End Sub

	Function Part(name As String) As Object
		' Returns Object, so callers use its members late-bound; an unknown name makes GetProperty
		' return Nothing and this line throw.
		Return GetType(DemoTCUSB48IO.FrmTCUSB48IO).GetProperty(name, Hidden).GetValue(form)
	End Function

	Sub Click(button As String)
		CType(Part(button), Button).PerformClick()
	End Sub

	' The inputs of the board's last sample: a handler's own Refresh took it.
	Shared Function Inputs() As UInt32
		Dim word As UInt32 = 0
		Assert.Equal(0, TCUSB48IOx64.TCUSB48IO_Input(1, word))
		Return word
	End Function

	<Fact>
	Public Sub OpenShowsTheSerialIn8DigitsAndStartsPolling()
		' Closes the module the constructor opened, so buttonOpen must open it itself.
		TCUSB48IOx64.TCUSB48IO_Close(1)
		Click("buttonOpen")
		' The constructor's serial 1234, zero-padded to 8 digits.
		Assert.Equal("00001234", Part("TextBoxSN").Text)
		Assert.True(Part("timer1").Enabled)
		Assert.False(Part("buttonOpen").Enabled)
		Assert.Equal(0, TCUSB48IOx64.TCUSB48IO_Refresh(1))
	End Sub

	<Fact>
	Public Sub OpenWithNoNumberOrAWrongSerialSaysSo()
		Dim text As String = Nothing
		Dim timer As New Timer With {.Interval = 200}
		' The modal box would block Click; this timer still ticks in the box's message loop, reads
		' the text and closes the box so Click returns.
		AddHandler timer.Tick, Sub()
			For Each open As Form In Application.OpenForms
				If open.GetType().Name = "MessageBoxForm" Then
					' Mono's message box keeps its text in this field.
					text = open.GetType().GetField("msgbox_text", Hidden).GetValue(open)
					timer.Stop()
					open.Close()
					Exit For
				End If
			Next
		End Sub
		' No number: the form stays open for another try.
		Part("TextBoxSN").Text = ""
		' Restarted because the tick handler stopped it.
		timer.Start()
		Click("buttonOpen")
		Assert.Equal("Numero de serie incorrect", text)
		Assert.False(form.IsDisposed)
		text = Nothing
		' A serial that is not the board's: the form closes.
		Part("TextBoxSN").Text = "99"
		timer.Start()
		Click("buttonOpen")
		' Stopped in case no box appeared, so it cannot fire later.
		timer.Stop()
		Assert.Equal("Numero de serie incorrect", text)
		Assert.True(form.IsDisposed)
	End Sub

	<Fact>
	Public Sub SButtonsToggleTheirOutputAndColour()
		Click("Btn_S2")
		Click("Btn_S16")
		' Btn_S2 gives bits 1 and 17, Btn_S16 bits 15 and 31: each output is expected in both
		' 16-bit halves of the input word.
		Assert.Equal(&H80028002UI, Inputs())
		Assert.Equal(Color.Lime, Part("Btn_S2").BackColor)
		Assert.Equal(Color.Lime, Part("Btn_S16").BackColor)
		Click("Btn_S2")
		Assert.Equal(&H80008000UI, Inputs())
		Assert.Equal(Color.Green, Part("Btn_S2").BackColor)
	End Sub

	<Fact>
	Public Sub TickShowsInputsAndCounters()
		Dim before As Byte = 0
		TCUSB48IOx64.TCUSB48IO_Counter(1, 5, before)
		Click("Btn_S5")
		Click("Btn_S16")
		' Runs the tick handler directly instead of waiting for the timer.
		GetType(DemoTCUSB48IO.FrmTCUSB48IO).GetMethod("timer1_Tick", Hidden).Invoke(form, {form, EventArgs.Empty})
		' Btn_E21 and Btn_E32 are the upper-half copies of outputs 5 and 16.
		For Each lit In {"Btn_E5", "Btn_E16", "Btn_E21", "Btn_E32"}
			Assert.Equal(Color.Lime, Part(lit).BackColor)
		Next
		Assert.Equal(Color.Green, Part("Btn_E1").BackColor)
		' Counter 5 is expected to rise by one from the Btn_S5 click, wrapping like a Byte: 255
		' becomes 0.
		Assert.Equal(CStr(CByte((before + 1) Mod 256)), Part("Txt_E5").Text)
	End Sub
End Class

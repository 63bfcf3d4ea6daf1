' Each job of the window, run as Main runs it: the form from DefInstance, shown so that Load opens the
' board stand-in of stubs/ftd2xx.c, whose inputs and board type come from its environment settings.
Public Class FrmUsbIoTests
    Implements IDisposable

    Private ReadOnly m_Inputs As String = IO.Path.GetTempFileName()

    Private Function Start(Optional ByVal board As String = Nothing) As FrmUsbIo
        Environment.SetEnvironmentVariable("USBIO_BOARD", board)
        Environment.SetEnvironmentVariable("USBIO_INPUTS", m_Inputs)
        IO.File.WriteAllText(m_Inputs, "01 02 04 08 10 20 40 80")
        FrmUsbIo.DefInstance.Show()
        Return FrmUsbIo.DefInstance
    End Function

    ' Lets the 50 ms timer tick a few times.
    Private Shared Sub Poll()
        Dim until As Date = Now.AddMilliseconds(200)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Shared Function Outputs() As Byte()
        USB_IO.GetIOport()
        Return USB_IO.Block_IO_data.Skip(8).Take(8).ToArray()
    End Function

    ' A mouse press on the label, at a point given in twips as lblOut_MouseDown reckons it.
    Private Shared Sub Click(ByVal label As Label, ByVal x As Integer, ByVal y As Integer)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, VB6.TwipsToPixelsX(x), VB6.TwipsToPixelsY(y), 0)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(label, New Object() {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FrmUsbIo.DefInstance.Close()
        IO.File.Delete(m_Inputs)
    End Sub

    <Fact> Public Sub StartOn64PortBoardKeepsPorts4To7Live()
        Dim form As FrmUsbIo = Start()
        Assert.True(USB_IO.OpenFlg)
        Assert.Equal(0S, USB_IO.ExtIoF)
        Assert.StartsWith("U", USB_IO.VerStr)
        Assert.True(form.lblOut(7).Enabled)
        Assert.True(form.lblInp(7).Enabled)
        Assert.True(form.Timer1.Enabled)
    End Sub

    <Fact> Public Sub StartOn32PortBoardDisablesPorts4To7AndCopiesAndClearsOnly0To3()
        Dim form As FrmUsbIo = Start("O32-I32")
        Assert.Equal(1S, USB_IO.ExtIoF)
        Assert.False(form.lblOut(4).Enabled)
        Assert.False(form.lblInp(7).Enabled)
        form.CmdOutTest.PerformClick()
        Assert.Equal(New Byte() {1, 2, 4, 8, 0, 0, 0, 0}, Outputs())
        USB_IO.PortOut(4, &H10S)
        form.CmdOutClr.PerformClick()
        Assert.Equal(New Byte() {0, 0, 0, 0, &H10, 0, 0, 0}, Outputs())
    End Sub

    <Fact> Public Sub DisplayShowsEachPortsBitsWithBit0Leftmost()
        Dim form As FrmUsbIo = Start()
        USB_IO.PortOut(6, &HC1S)
        Poll()
        Assert.Equal(" 0 1 0 0 0 0 0 0", form.lblInp(1).Text)
        Assert.Equal(" 0 0 0 0 0 0 0 1", form.lblInp(7).Text)
        Assert.Equal(" 1 0 0 0 0 0 1 1", form.lblOut(6).Text)
        Assert.Equal(" 0 0 0 0 0 0 0 0", form.lblOut(0).Text)
    End Sub

    <Fact> Public Sub ClickOnOutputBitTurnsItOnThenOff()
        Dim form As FrmUsbIo = Start()
        Poll()
        ' Each bit's cell is 152 twips wide, after a 7-twip edge; 540 twips is inside bit 3's.
        Click(form.lblOut(2), 540, 75)
        Assert.Equal(8, Outputs()(2))
        Poll()
        Assert.Equal(" 0 0 0 1 0 0 0 0", form.lblOut(2).Text)
        Click(form.lblOut(2), 540, 75)
        Assert.Equal(0, Outputs()(2))
    End Sub

    <Fact> Public Sub ClickOutsideACellChangesNothing()
        Dim form As FrmUsbIo = Start()
        Poll()
        ' 170 twips is in the margin between bits 0 and 1; 180 twips down is below the cells.
        Click(form.lblOut(2), 170, 75)
        Click(form.lblOut(2), 540, 180)
        Assert.Equal(0, Outputs()(2))
    End Sub

    <Fact> Public Sub InPortToOutPortCopiesAllEightPorts()
        Dim form As FrmUsbIo = Start()
        form.CmdOutTest.PerformClick()
        Assert.Equal(New Byte() {1, 2, 4, 8, &H10, &H20, &H40, &H80}, Outputs())
    End Sub

    <Fact> Public Sub AllOutClrClearsEveryOutput()
        Dim form As FrmUsbIo = Start()
        form.CmdOutTest.PerformClick()
        form.CmdOutClr.PerformClick()
        Assert.Equal(New Byte(7) {}, Outputs())
    End Sub

    <Fact> Public Sub ClosingStopsPollingAndClosesTheBoard()
        Dim form As FrmUsbIo = Start()
        form.Close()
        Assert.False(form.Timer1.Enabled)
        Assert.False(USB_IO.OpenFlg)
    End Sub

    <Fact> Public Sub AllOutClsAndPortQinpWorkAgainstTheBoard()
        Start()
        USB_IO.PortOut(3, &HA5S)
        Assert.Equal(&HA5S, USB_IO.PortQinp(3))
        USB_IO.AllOutCls()
        Assert.Equal(0S, USB_IO.PortQinp(3))
    End Sub
End Class

' A Windows Forms window drives a USB digital I/O board through the USB_IO module and shows eight
' input and eight output ports as bit strings. On load it opens the device, reads a status bit
' that decides whether ports 4-7 are usable, initializes all ports and then starts Timer1. Each
' tick reads all port data and redraws the labels. Clicking an output bit toggles it, and the
' buttons copy inputs to outputs or clear the outputs. Closing stops the timer before closing the
' device.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class FrmUsbIo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The shared default instance is created lazily by DefInstance or claimed by the first
    ''' constructor. m_InitializingDefInstance tells the constructor that the getter is the one
    ''' creating it.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As FrmUsbIo
    Private Shared m_InitializingDefInstance As Boolean
    Public Sndn As Integer 'Board Number

    <System.STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(My.Forms.FrmUsbIo)
    End Sub

    Public Sub New()
        MyBase.New()
        ' Only the first form claims the default slot: either the one DefInstance is building, or
        ' the one started as the entry point's type. Any exception from the entry-point check is
        ' ignored.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As FrmUsbIo
        Get
            ' A disposed instance is replaced, so a caller after the window closes gets a fresh
            ' form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New FrmUsbIo()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As FrmUsbIo)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub FrmUsbIo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim pt As Short

        ' 500 and 200 twips are converted to pixels at the current screen resolution.
        DefInstance.Top = VB6.TwipsToPixelsY(500)
        DefInstance.Left = VB6.TwipsToPixelsX(200)

        ' The timer stays off until the device is opened and AllInit has run, so no tick reads
        ' ports before setup.
        Timer1.Enabled = False

        USB_IO.OpenFlg = False

        USB_IO.USB_Open() ' USB-IO point check
        USB_IO.GetStatus() 'Get GPIO7 Condition

        ' Only the low bit of the first status byte decides. When it is 0, ports 4-7 are enabled.
        USB_IO.ExtIoF = (USB_IO.Status_data(0) And 1)

        If USB_IO.ExtIoF = 0 Then 'when external port is Input (I/O is divided 4-4 byte )
            For pt = 4 To 7
                'Out Port
                lblOut(pt).ForeColor = System.Drawing.Color.Yellow
                lblOut(pt).Enabled = True
                'Input Port
                lblInp(pt).ForeColor = System.Drawing.Color.Cyan
                lblInp(pt).Enabled = True
            Next pt
        Else
            'when ptmul=0xff, All port is output
            'Input Port
            For pt = 4 To 7
                'Out Port
                lblOut(pt).ForeColor = System.Drawing.Color.Gray
                lblOut(pt).Enabled = False
                'Input Port
                lblInp(pt).ForeColor = System.Drawing.Color.Gray
                lblInp(pt).Enabled = False
            Next
        End If

        'USB-IO all port setup (Open Completion)
        Call USB_IO.AllInit()

        Timer1.Enabled = True
    End Sub


    Private Sub FrmUsbIo_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The timer stops first so that no tick polls the device after it closes.
        Timer1.Enabled = False
        USB_IO.USB_Close() 'usb_close
    End Sub

    Private Sub FrmUsbIo_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
        Timer1.Enabled = False
        USB_IO.USB_Close() 'usb_close
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim msg As String
        Dim pt, bn As Short

        USB_IO.GetIOport()
        'Input Data
        pt = 0
        Do
            ' Block_IO_data holds input ports at indexes 0-7 and output ports at 8-15. pt steps by
            ' 2, so pt \ 2 is the label index 0-7. bn is twice the bit number, and each bit fills
            ' two characters starting at bn+1, with bit 0 leftmost. For example, a value of 5
            ' gives " 1 0 1 0 0 0 0 0". Labels need at least 16 characters, because the Mid
            ' statement only overwrites existing text.
            msg = lblInp(pt \ 2).Text

            For bn = 0 To 15 Step 2
                'Input Data = Block_IO_data[0]-14 
                If (USB_IO.Block_IO_data(pt \ 2) And (2 ^ (bn \ 2))) <> 0 Then
                    Mid(msg, bn + 1, 2) = " 1"
                Else
                    Mid(msg, bn + 1, 2) = " 0"
                End If
            Next bn
            lblInp(pt \ 2).Text = msg
            pt = pt + 2
        Loop Until pt = 16 'pt=0-14
        'Output Data
        pt = 0
        Do
            msg = lblOut(pt \ 2).Text

            For bn = 0 To 15 Step 2
                ' Output values are read from the same array, offset by 8.
                If (USB_IO.Block_IO_data(8 + pt \ 2) And (2 ^ (bn \ 2))) <> 0 Then
                    Mid(msg, bn + 1, 2) = " 1"
                Else
                    Mid(msg, bn + 1, 2) = " 0"
                End If
            Next bn
            lblOut(pt \ 2).Text = msg

            pt = pt + 2
        Loop Until pt = 16 'pt=0-14
    End Sub

    Private Sub lblOut_MouseDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblOut.MouseDown
        Dim pt As Single
        Dim msg As String
        Dim bn As Single
        Dim hitX, idx, hitY As Short
        Dim xp1, yp2, xp2 As Single
        ' Coordinates are turned into twips to match the 152-twip cell grid.
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        idx = lblOut.GetIndex(eventSender)

        xp1 = 152 'X Size 

        'Position calculation
        xp2 = (X - 7)
        yp2 = Y
        ' For example, X=513 gives xp2=506, column 3, so bn=6 (bit 3), and the in-cell offset is
        ' 50, which counts as a hit.
        bn = (xp2 \ xp1) * 2
        xp2 = xp2 Mod xp1

        ' hitX and hitY become True (-1) only for a hit inside a cell; otherwise they stay 0, which
        ' blocks the toggle.
        hitX = 0
        'X Direction
        If 24 <= xp2 And xp2 <= 168 And bn <= 14 Then hitX = True

        'Y Direction
        pt = (yp2 \ xp1)
        yp2 = yp2 Mod xp1
        If 24 <= yp2 And yp2 <= 144 And pt = &H0 Then hitY = True

        'Bit ON/OFF
        If hitX And hitY Then
            msg = lblOut(idx).Text

            ' The label text last drawn by the timer picks the direction, so a click inverts the
            ' displayed bit.
            If Mid(msg, bn + 1, 2) = " 0" Then
                'Bit ON
                USB_IO.BitOn(idx, bn \ 2)
            Else
                'Bit OFF
                USB_IO.BitOff(idx, bn \ 2)
            End If
            Beep()
        End If

    End Sub


    Private Sub CmdOutTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdOutTest.Click
        Dim pt As Short
        Dim pdat As Short

        'Internal I/O
        For pt = 0 To 3
            ' Each input port's value is written to the output port with the same number. Ports
            ' 4-7 are included only when ExtIoF is 0, matching the check at load.
            pdat = USB_IO.PortIinp(pt)
            USB_IO.PortOut(pt, pdat)
        Next pt

        If USB_IO.ExtIoF = 0 Then
            For pt = 4 To 7
                pdat = USB_IO.PortIinp(pt)
                USB_IO.PortOut(pt, pdat)
            Next pt
        End If

    End Sub

    Private Sub CmdOutClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdOutClr.Click
        Dim pt As Short
        Dim pdat As Short

        For pt = 0 To 3
            ' Outputs are cleared by writing 0 to each port, under the same port 4-7 rule as the
            ' test button.
            pdat = 0
            USB_IO.PortOut(pt, pdat)
        Next pt

        If USB_IO.ExtIoF = 0 Then
            For pt = 4 To 7
                pdat = 0
                USB_IO.PortOut(pt, pdat)
            Next pt
        End If
    End Sub


End Class

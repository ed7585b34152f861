Option Strict Off
Option Explicit On

''' <summary>
''' Drives the real Form1 as a user does, against the stand-in driver in stubs/rp2005 and a boards
''' file that each test writes. Each test has serial numbers of its own, since the stand-in keeps
''' output ports for the life of the process.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' These calls reach the driver directly, apart from the form, so each test can set a board's
    ''' outputs beforehand and check afterwards what the form actually wrote.
    ''' </summary>
    Private Declare Function RP_OpenDIO Lib "rp2005.dll" (ByVal SN As String, ByRef hDIO As Integer) As Integer
    Private Declare Function RP_ReadPort Lib "rp2005.dll" (ByVal hDIO As Integer, ByVal portNum As Byte, ByRef portData As Byte, ByVal errMsg As System.Text.StringBuilder) As Integer
    Private Declare Function RP_CloseDIO Lib "rp2005.dll" (ByVal hDIO As Integer) As Integer
    Private Declare Function RP_WriteAll_SN Lib "rp2005.dll" (ByVal SN As String, ByVal ulLP As Integer, ByVal ulHP As Integer, ByVal errMsg As System.Text.StringBuilder) As Integer

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own temporary boards file,
    ''' which Dispose deletes.
    ''' </summary>
    Private ReadOnly BoardsFile As String = System.IO.Path.GetTempFileName()
    Private Form As Form1

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is disposed first, so it is finished with the boards file before the file is
        ' deleted.
        If Form IsNot Nothing Then Form.Dispose()
        System.IO.File.Delete(BoardsFile)
    End Sub

    ''' <summary>
    ''' Plugs in the boards, opens the form and clicks Get Devices.
    ''' </summary>
    Private Sub Start(ByVal ParamArray Boards() As String)
        ' The boards file and the environment variable are both in place before the form is built
        ' and Get Devices is clicked.
        Plug(Boards)
        ' The variable is process-wide, so it points the driver at the file of whichever test set
        ' it last.
        Environment.SetEnvironmentVariable("RP2005_BOARDS", BoardsFile)
        Form = New Form1
        Form.Show()
        Form.Command1.PerformClick()
    End Sub

    Private Sub Plug(ByVal ParamArray Boards() As String)
        ' Each line is serial number, model and the input ports in hex, and the file can be
        ' rewritten while the form is open; calling it with no boards writes an empty file, so
        ' every board is gone.
        System.IO.File.WriteAllLines(BoardsFile, Boards)
    End Sub

    Private Function Led(ByVal Name As String) As System.Windows.Forms.Label
        ' Indicators are named by row prefix, port and bit, so "B103" is row B1, port 0, bit 3;
        ' Option Strict Off lets the Control come back as a Label.
        Return Form.Controls(Name)
    End Function

    Private Sub ClickLed(ByVal Name As String)
        ' Label has no PerformClick and OnClick is protected, so reflection raises Click as a
        ' mouse click would.
        GetType(System.Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Led(Name), New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The four port bytes that a row of indicators shows, port 0 first, in hex: gray is a 1 bit
    ''' and red a 0 bit.
    ''' </summary>
    Private Function Rows(ByVal Prefix As String) As String
        Dim Port, Bit, Value As Integer
        Rows = ""
        For Port = 0 To 3
            Value = 0
            For Bit = 0 To 7
                ' Any colour other than gray counts as 0, so a port whose bits 0 to 3 are gray
                ' gives 0F.
                If Led(Prefix & Port & Bit).ForeColor = Color.Gray Then Value = Value Or (1 << Bit)
            Next Bit
            ' Hex drops leading zeros, so 0F would come back as "F" without the padding.
            Rows &= Hex(Value).PadLeft(2, "0"c)
        Next Port
    End Function

    Private Sub SetRows(ByVal Prefix As String, ByVal Ports As String)
        Dim Port, Bit As Integer
        For Port = 0 To 3
            For Bit = 0 To 7
                ' Mid is 1-based, so port p starts at character p*2+1; for "01234567", port 1
                ' reads "23", whose bit 0 is 1, so that indicator turns gray.
                Led(Prefix & Port & Bit).ForeColor = If(((CInt("&H" & Mid(Ports, Port * 2 + 1, 2)) >> Bit) And 1) <> 0, Color.Gray, Color.Red)
            Next Bit
        Next Port
    End Sub

    ''' <summary>
    ''' The output ports that the board holds, port 0 first, in hex.
    ''' </summary>
    Private Function Outputs(ByVal SN As String, ByVal Count As Integer) As String
        Dim hDIO As Integer
        Dim Data As Byte
        Dim Port As Integer
        Outputs = ""
        Assert.Equal(0, RP_OpenDIO(SN, hDIO))
        For Port = 0 To Count - 1
            ' Output port n is read as port n+16 of the driver, and each read must return 0.
            Assert.Equal(0, RP_ReadPort(hDIO, CByte(Port + 16), Data, New System.Text.StringBuilder(513)))
            Outputs &= Hex(Data).PadLeft(2, "0"c)
        Next Port
        ' The handle is closed, but its return value is not checked.
        RP_CloseDIO(hDIO)
    End Function

    <Fact>
    Public Sub GetDevices_ListsTheBoardsAndShowsTheFirst()
        Start("GD-1,USBDIO3232,00FF0FF0", "GD-2,USBDIO3264,FFFFFFFF")
        Assert.Equal("2", Form.Text2.Text)
        Assert.Equal(New Object() {"GD-1", "GD-2"}, Form.ComboBox1.Items.Cast(Of Object)())
        Assert.Equal(New Object() {"USBDIO3232", "USBDIO3264"}, Form.ComboBox2.Items.Cast(Of Object)())
        Assert.Equal("4", Form.tbNumInPorts.Text)
        Assert.Equal("4", Form.tbNumOutPorts.Text)
        ' After Get Devices, row B0 shows the first board's inputs and row B1 its outputs.
        Assert.Equal("00FF0FF0", Rows("B0"))
        Assert.Equal("FFFFFFFF", Rows("B1"))

        ' Pointing the variable at a file that does not exist makes Get Devices fail, and the form
        ' reports "Error".
        Environment.SetEnvironmentVariable("RP2005_BOARDS", BoardsFile & ".missing")
        Form.Command1.PerformClick()
        Assert.Equal("Error", Form.Text1.Text)
    End Sub

    <Fact>
    Public Sub ChoosingABoard_SelectsItInBothListsAndShowsItsPorts()
        Start("CB-1,USBDIO3232,00000000", "CB-2,USBDIO3264,0F0F0F0F")
        ' Setting SelectedIndex raises the same change event as a user's choice, and the form
        ' moves the other list to match.
        Form.ComboBox1.SelectedIndex = 1
        Assert.Equal(1, Form.ComboBox2.SelectedIndex)
        Assert.Equal("4", Form.tbNumInPorts.Text)
        Assert.Equal("8", Form.tbNumOutPorts.Text)
        Assert.Equal("0F0F0F0F", Rows("B0"))

        Form.ComboBox2.SelectedIndex = 0
        Assert.Equal(0, Form.ComboBox1.SelectedIndex)
        Assert.Equal("4", Form.tbNumOutPorts.Text)
        Assert.Equal("00000000", Rows("B0"))
    End Sub

    <Fact>
    Public Sub ReadPorts_ShowsInputsAndOutputsAndKeepsThemOnError()
        Start("RP-1,USBDIO3232,FFFFFFFF")
        ' The inputs change without clicking Get Devices again, and Read Ports picks up the new
        ' values.
        Plug("RP-1,USBDIO3232,FE7F00FF")
        RP_WriteAll_SN("RP-1", &HFFFF3CFF, -1, New System.Text.StringBuilder(513))
        Form.InputPorts.PerformClick()
        ' Port 0 is FE, so bit 0 is 0 (red) and bit 1 is 1 (gray).
        Assert.Equal(Color.Red, Led("B000").ForeColor)
        Assert.Equal(Color.Gray, Led("B001").ForeColor)
        Assert.Equal("FE7F00FF", Rows("B0"))
        Assert.Equal("FFFF3CFF", Rows("B1"))

        ' With the board gone, the read fails and both rows keep their last values.
        Plug()
        Form.InputPorts.PerformClick()
        Assert.Equal("Board RP-1 not found", Form.Text1.Text)
        Assert.Equal("FE7F00FF", Rows("B0"))
        Assert.Equal("FFFF3CFF", Rows("B1"))

        ' Outputs are read back up to the output count, not the input count, so a click keeps them.
        Plug("RP-2,USBDIO1632,FFFFFFFF", "RP-3,USBDIO3216,FFFFFFFF")
        RP_WriteAll_SN("RP-2", &H12345678, -1, New System.Text.StringBuilder(513))
        Form.Command1.PerformClick()
        Assert.Equal("12345678", Rows("B1"))
        ' Bit 0 of output port 0 flips, so 12 becomes 13, and the other ports keep the values that
        ' were read back.
        ClickLed("B100")
        Assert.Equal("13345678", Outputs("RP-2", 4))
        Form.ComboBox1.SelectedIndex = 1
        Assert.Equal("FFFFFFFF", Rows("B1"))
    End Sub

    <Fact>
    Public Sub WritePorts_SendsTheOutputIndicatorsToTheBoard()
        Start("WP-1,USBDIO3232,FFFFFFFF")
        ' Red is a 0 bit, so port 0 bit 2 gives FB and port 3 bit 7 gives 7F.
        Led("B102").ForeColor = Color.Red
        Led("B137").ForeColor = Color.Red
        Form.OutputPorts.PerformClick()
        Assert.Equal("FBFFFF7F", Outputs("WP-1", 4))
    End Sub

    <Fact>
    Public Sub ClickingAnIndicator_FlipsOneOutputBit()
        Start("IC-1,USBDIO3232,FFFFFFFF", "IC-2,USBDIO3264,FFFFFFFF")
        ' The first click clears bit 3 of port 0 (F7), and the second click sets it again.
        ClickLed("B103")
        Assert.Equal(Color.Red, Led("B103").ForeColor)
        Assert.Equal("F7FFFFFF", Outputs("IC-1", 4))
        ClickLed("B103")
        Assert.Equal("FFFFFFFF", Outputs("IC-1", 4))

        ' Fewer than five output ports: the input rows carry no outputs.
        ClickLed("B012")
        Assert.Equal(Color.Gray, Led("B012").ForeColor)

        Form.ComboBox1.SelectedIndex = 1
        ' With eight output ports, input row port 1 carries output port 5, so its bit 2 gives FB
        ' in the sixth byte.
        ClickLed("B012")
        Assert.Equal("FFFFFFFFFFFBFFFF", Outputs("IC-2", 8))
    End Sub

    <Fact>
    Public Sub ToolsMenu_WritesEveryOutputPort()
        Start("TM-1,USBDIO3264,FFFFFFFF")
        ' Setting drives every bit to 0 and clearing drives every bit to 1, while odd writes 55
        ' and even writes AA.
        Form.tsmiSetAllOutputs.PerformClick()
        Assert.Equal("0000000000000000", Outputs("TM-1", 8))
        Form.tsmiClearOutputs.PerformClick()
        Assert.Equal("FFFFFFFFFFFFFFFF", Outputs("TM-1", 8))
        Form.tsmiSetOddOutputs.PerformClick()
        Assert.Equal("5555555555555555", Outputs("TM-1", 8))
        Form.tsmiSetEvenOutputs.PerformClick()
        Assert.Equal("AAAAAAAAAAAAAAAA", Outputs("TM-1", 8))
    End Sub

    <Fact>
    Public Sub PackedPortWords_CarryPort0InTheHighByte()
        Start("BO-1,USBDIO3264,FFFFFFFF")
        ' On an eight-port board, row B1 holds output ports 0 to 3 and row B0 holds ports 4 to 7.
        SetRows("B1", "01234567")
        SetRows("B0", "89ABCDEF")
        Form.OutputPorts.PerformClick()
        Assert.Equal("0123456789ABCDEF", Outputs("BO-1", 8))

        Plug("BO-1,USBDIO3264,12345678")
        ' The read puts the inputs in B0, and B1 keeps output ports 0 to 3.
        Form.InputPorts.PerformClick()
        Assert.Equal("12345678", Rows("B0"))
        Assert.Equal("01234567", Rows("B1"))
    End Sub

    <Fact>
    Public Sub NonNumericBitCounts_GiveNoPortsSoReadAndWriteReturnAtOnce()
        ' The model's bit counts are not numeric, so the board gets zero input ports and zero
        ' output ports.
        Start("NN-1,USBDIOxxyy,00000000")
        Assert.Equal("0", Form.tbNumInPorts.Text)
        Assert.Equal("0", Form.tbNumOutPorts.Text)

        ' With the board gone, any call to the driver would leave its message.
        Plug()
        Form.InputPorts.PerformClick()
        Form.OutputPorts.PerformClick()
        Form.tsmiSetAllOutputs.PerformClick()
        Form.tsmiClearOutputs.PerformClick()
        ' An empty message shows that none of these clicks called the driver.
        Assert.Equal("", Form.Text1.Text)
    End Sub

End Class

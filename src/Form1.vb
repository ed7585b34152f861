' Drives a digital I/O board from a Windows form through a native library: it lists attached
' boards, reads their input and output ports, and writes output ports from grids of clickable
' labels. Each access either opens a handle by serial number and closes it before returning, or
' uses a serial-number call that needs no handle, so no handle outlives one method. The label
' colours are the only stored port state: SetInputs and SetOutputs paint them from read bytes, and
' GetOutputs turns them back into bytes for the write methods. The port counts in tbNumInPorts and
' tbNumOutPorts, derived from the selected device description, bound every port loop and gate
' every read and write. The B1xx labels stand for output ports 0 to 3, while the B0xx labels show
' input ports and double as output ports 4 to 7 when a board reports more than four output ports.
Option Strict Off
Option Explicit On

''' <summary>
''' Option Strict Off lets the label click handlers read ForeColor on an Object sender and lets
''' Val's Double results land in Integer counts. The serial numbers in ComboBox1 and the
''' descriptions in ComboBox2 stay index-aligned, so item i of each belongs to the same board.
''' </summary>
Friend Class Form1
    Inherits System.Windows.Forms.Form
    ' Prototypes for the entry points.

    Private Declare Function RP_ListDIO Lib "rp2005.dll" (ByRef NumDevices As Integer, ByVal SNList As System.Text.StringBuilder, ByVal DscList As System.Text.StringBuilder) As Integer
    ''' <summary>
    ''' Returns a handle in hDIO for the board with serial SN; each method here that opens one calls
    ''' RP_CloseDIO on every path after a successful open.
    ''' </summary>
    Private Declare Function RP_OpenDIO Lib "rp2005.dll" (ByVal SN As String, ByRef hDIO As Integer) As Integer
    ''' <summary>
    ''' As used in ReadPorts, portNum is the port index for input ports and 16 plus the index for
    ''' output ports.
    ''' </summary>
    Private Declare Function RP_ReadPort Lib "rp2005.dll" (ByVal hDIO As Integer, ByVal portNum As Byte, ByRef portData As Byte, ByVal errMsg As System.Text.StringBuilder) As Integer
    ''' <summary>
    ''' Returns all ports in two 32-bit words; ReadAll unpacks inputs from ulLP and outputs from
    ''' ulHP.
    ''' </summary>
    Private Declare Function RP_ReadAll Lib "rp2005.dll" (ByVal hDIO As Integer, ByRef ulLP As Integer, ByRef ulHP As Integer, ByVal errMsg As System.Text.StringBuilder) As Integer
    Private Declare Function RP_WriteAll Lib "rp2005.dll" (ByVal hDIO As Integer, ByVal ulLP As Integer, ByVal ulHP As Integer, ByVal errMsg As System.Text.StringBuilder) As Integer
    ''' <summary>
    ''' Same word layout as RP_WriteAll but addressed by serial number, so no open or close call
    ''' surrounds it.
    ''' </summary>
    Private Declare Function RP_WriteAll_SN Lib "rp2005.dll" (ByVal SN As String, ByVal ulLP As Integer, ByVal ulHP As Integer, ByVal errMsg As System.Text.StringBuilder) As Integer
    Private Declare Function RP_WritePort Lib "rp2005.dll" (ByVal hDIO As Integer, ByVal portNum As Byte, ByVal portData As Byte, ByVal errMsg As System.Text.StringBuilder) As Integer
    Private Declare Function RP_CloseDIO Lib "rp2005.dll" (ByVal hDIO As Integer) As Integer
    ''' <summary>
    ''' Serial-number form of RP_ReadAll; ReadAllSN unpacks its two words the same way ReadAll does.
    ''' </summary>
    Private Declare Function RP_ReadAll_SN Lib "rp2005.dll" (ByVal SN As String, ByRef ulLP As Integer, ByRef ulHP As Integer, ByVal errMsg As System.Text.StringBuilder) As Integer

    ''' <summary>
    ''' Lists attached boards, fills the two aligned combos, derives the port counts from the first
    ''' description and shows that board's ports. If the list call fails, only Text1 changes and the
    ''' old combo contents stay.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim NumDevices As Short
        Dim SNList, DscList As System.Text.StringBuilder
        Dim ret As Integer
        Dim i As Short
        Dim Lists As Object
        Dim SerialNumbers, DeviceDescriptions As String

        ' The capacities set how much room the native call has to write each comma-separated list
        ' into.
        SNList = New System.Text.StringBuilder(513)
        DscList = New System.Text.StringBuilder(1025)

        ret = RP_ListDIO(NumDevices, SNList, DscList)

        If (ret = 0) Then

            ' Text2 shows the count the library reported, not the number of split entries.
            Text2.Text = CStr(NumDevices)

            SerialNumbers = SNList.ToString
            DeviceDescriptions = DscList.ToString

            ' Split gives one entry per comma-separated field; entry i of the serials pairs with
            ' entry i of the descriptions split below.
            Lists = Split(SerialNumbers, ",")

            ' Both combos are emptied before either is filled, so when ComboBox1.SelectedIndex is
            ' set below, the ComboBox1 handler finds ComboBox2 empty and does nothing.
            ComboBox1.Items.Clear()
            ComboBox2.Items.Clear()
            For i = 0 To UBound(Lists)
                ComboBox1.Items.Add(Lists(i))
            Next i
            If ComboBox1.Items.Count > 0 Then
                ComboBox1.SelectedIndex = 0
            End If

            Lists = Split(DeviceDescriptions, ",")
            For i = 0 To UBound(Lists)
                ComboBox2.Items.Add(Lists(i))
            Next i
            ' Selecting entry 0 here changes ComboBox2's index and so raises
            ' ComboBox2_SelectedIndexChanged, which syncs ComboBox1 and reads the ports; the lines
            ' below then repeat the count and the read.
            If ComboBox2.Items.Count > 0 Then
                ComboBox2.SelectedIndex = 0
                ' Characters 7 and 8 of the description are read as a bit count and divided by 8
                ' to give ports; "32" there gives 32 / 8 = 4 input ports. A non-numeric pair makes
                ' Val return 0, which the readers and writers treat as no ports, and a count like
                ' 12 gives "1.5", which the Integer loop bounds round to 2.
                tbNumInPorts.Text = CStr(Val(Mid(ComboBox2.Text, 7, 2)) / 8)
                ' Characters 9 and 10 give the output bit count the same way.
                tbNumOutPorts.Text = CStr(Val(Mid(ComboBox2.Text, 9, 2)) / 8)
            End If

            ShowPorts()

        Else

            ' Text1 is the form's only error display; read and write failures elsewhere put the
            ' library's errMsg text here.
            Text1.Text = "Error"

        End If

    End Sub

    ''' <summary>
    ''' Reads every port of the selected board in one serial-number call and repaints both label
    ''' grids.
    ''' </summary>
    Private Sub InputPorts_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InputPorts.Click
        ReadAllSN()
    End Sub

    ''' <summary>
    ''' Writes the current output label colours to the board in one serial-number call.
    ''' </summary>
    Private Sub OutputPorts_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OutputPorts.Click
        WriteAllSN()
    End Sub

    ''' <summary>
    ''' Moves ComboBox2 to the same index, so the description used for the port counts belongs to
    ''' the chosen serial number, then repaints from the board.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox2.Items.Count > 0 Then
            ComboBox2.SelectedIndex = ComboBox1.SelectedIndex
            tbNumInPorts.Text = CStr(Val(Mid(ComboBox2.Text, 7, 2)) / 8)
            tbNumOutPorts.Text = CStr(Val(Mid(ComboBox2.Text, 9, 2)) / 8)
            ShowPorts()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the ComboBox1 handler: it moves ComboBox1 to the same index, then recomputes both
    ''' counts from this combo's text and repaints.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = ComboBox2.SelectedIndex
        End If
        If ComboBox2.Items.Count > 0 Then
            tbNumInPorts.Text = CStr(Val(Mid(ComboBox2.Text, 7, 2)) / 8)
            tbNumOutPorts.Text = CStr(Val(Mid(ComboBox2.Text, 9, 2)) / 8)
            ShowPorts()
        End If
    End Sub

    ''' <summary>
    ''' Paints the B0xx grid from input bytes, one row per port and one column per bit. A set bit
    ''' shows Gray and a clear bit Red; for example &amp;HFE turns only bit 0 Red. PortArray needs
    ''' an entry for each counted input port.
    ''' </summary>
    Private Sub SetInputs(ByVal PortArray() As Byte)
        Dim LEDArray(,) As System.Windows.Forms.Label
        Dim PortNum As Integer
        Dim BitNum As Integer
        Dim MaxInputPort As Integer
        ' Bounds (3, 7) give four rows of eight labels; the row and column indexes match the last
        ' two digits of each label name.
        LEDArray = New System.Windows.Forms.Label(3, 7) {}
        LEDArray(0, 0) = B000
        LEDArray(0, 1) = B001
        LEDArray(0, 2) = B002
        LEDArray(0, 3) = B003
        LEDArray(0, 4) = B004
        LEDArray(0, 5) = B005
        LEDArray(0, 6) = B006
        LEDArray(0, 7) = B007
        LEDArray(1, 0) = B010
        LEDArray(1, 1) = B011
        LEDArray(1, 2) = B012
        LEDArray(1, 3) = B013
        LEDArray(1, 4) = B014
        LEDArray(1, 5) = B015
        LEDArray(1, 6) = B016
        LEDArray(1, 7) = B017
        LEDArray(2, 0) = B020
        LEDArray(2, 1) = B021
        LEDArray(2, 2) = B022
        LEDArray(2, 3) = B023
        LEDArray(2, 4) = B024
        LEDArray(2, 5) = B025
        LEDArray(2, 6) = B026
        LEDArray(2, 7) = B027
        LEDArray(3, 0) = B030
        LEDArray(3, 1) = B031
        LEDArray(3, 2) = B032
        LEDArray(3, 3) = B033
        LEDArray(3, 4) = B034
        LEDArray(3, 5) = B035
        LEDArray(3, 6) = B036
        LEDArray(3, 7) = B037

        ' All 32 labels go Gray first, so rows past the input count never keep colours from an
        ' earlier board or read.
        For PortNum = 0 To 3
            For BitNum = 0 To 7
                LEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Gray
            Next BitNum
        Next PortNum

        ' The loop bound comes from the text box, not from PortArray, so it must stay within the
        ' four entries the readers pass.
        MaxInputPort = Val(tbNumInPorts.Text)

        For PortNum = 0 To MaxInputPort - 1
            For BitNum = 0 To 7
                ' Shifting right and masking with 1 isolates one bit; for &H04 at bit 2 this gives
                ' 1, so that label stays Gray.
                If ((PortArray(PortNum) >> BitNum) And 1) <> 0 Then
                    LEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Gray
                Else
                    LEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Red
                End If
            Next BitNum
        Next PortNum

    End Sub

    ''' <summary>
    ''' Same painting as SetInputs, applied to the B1xx grid that holds output ports 0 to 3; higher
    ''' output ports have no row here.
    ''' </summary>
    Private Sub SetOutputs(ByVal PortArray() As Byte)
        Dim LEDArray(,) As System.Windows.Forms.Label
        Dim PortNum As Integer
        Dim BitNum As Integer
        Dim MaxOutputPort As Integer
        LEDArray = New System.Windows.Forms.Label(3, 7) {}
        LEDArray(0, 0) = B100
        LEDArray(0, 1) = B101
        LEDArray(0, 2) = B102
        LEDArray(0, 3) = B103
        LEDArray(0, 4) = B104
        LEDArray(0, 5) = B105
        LEDArray(0, 6) = B106
        LEDArray(0, 7) = B107
        LEDArray(1, 0) = B110
        LEDArray(1, 1) = B111
        LEDArray(1, 2) = B112
        LEDArray(1, 3) = B113
        LEDArray(1, 4) = B114
        LEDArray(1, 5) = B115
        LEDArray(1, 6) = B116
        LEDArray(1, 7) = B117
        LEDArray(2, 0) = B120
        LEDArray(2, 1) = B121
        LEDArray(2, 2) = B122
        LEDArray(2, 3) = B123
        LEDArray(2, 4) = B124
        LEDArray(2, 5) = B125
        LEDArray(2, 6) = B126
        LEDArray(2, 7) = B127
        LEDArray(3, 0) = B130
        LEDArray(3, 1) = B131
        LEDArray(3, 2) = B132
        LEDArray(3, 3) = B133
        LEDArray(3, 4) = B134
        LEDArray(3, 5) = B135
        LEDArray(3, 6) = B136
        LEDArray(3, 7) = B137

        For PortNum = 0 To 3
            For BitNum = 0 To 7
                LEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Gray
            Next BitNum
        Next PortNum

        ' Output port count, at most the four B1xx rows.
        MaxOutputPort = Math.Min(Val(tbNumOutPorts.Text), 4)

        ' A set bit stays Gray and a cleared bit turns Red, the same mapping GetOutputs reads
        ' back.
        For PortNum = 0 To MaxOutputPort - 1
            For BitNum = 0 To 7
                If ((PortArray(PortNum) >> BitNum) And 1) <> 0 Then
                    LEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Gray
                Else
                    LEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Red
                End If
            Next BitNum
        Next PortNum

    End Sub

    ''' <summary>
    ''' Rebuilds output bytes from label colours: each Red label clears its bit and every other bit
    ''' stays 1. Ports 0 to 3 come from the B1xx grid and ports 4 and up from the B0xx grid at row
    ''' PortNum - 4. Only entries 0 to 3 are reset to 255 here, so entries 4 to 7 must already hold
    ''' 255; all three callers pass eight entries prefilled that way.
    ''' </summary>
    Private Sub GetOutputs(ByRef PortArray() As Byte)
        Dim LEDArray(,) As System.Windows.Forms.Label
        Dim RevLEDArray(,) As System.Windows.Forms.Label
        Dim PortNum As Integer
        Dim BitNum As Integer
        Dim MaxOutputPort As Integer
        Dim Mask As Byte

        LEDArray = New System.Windows.Forms.Label(3, 7) {}
        LEDArray(0, 0) = B000
        LEDArray(0, 1) = B001
        LEDArray(0, 2) = B002
        LEDArray(0, 3) = B003
        LEDArray(0, 4) = B004
        LEDArray(0, 5) = B005
        LEDArray(0, 6) = B006
        LEDArray(0, 7) = B007
        LEDArray(1, 0) = B010
        LEDArray(1, 1) = B011
        LEDArray(1, 2) = B012
        LEDArray(1, 3) = B013
        LEDArray(1, 4) = B014
        LEDArray(1, 5) = B015
        LEDArray(1, 6) = B016
        LEDArray(1, 7) = B017
        LEDArray(2, 0) = B020
        LEDArray(2, 1) = B021
        LEDArray(2, 2) = B022
        LEDArray(2, 3) = B023
        LEDArray(2, 4) = B024
        LEDArray(2, 5) = B025
        LEDArray(2, 6) = B026
        LEDArray(2, 7) = B027
        LEDArray(3, 0) = B030
        LEDArray(3, 1) = B031
        LEDArray(3, 2) = B032
        LEDArray(3, 3) = B033
        LEDArray(3, 4) = B034
        LEDArray(3, 5) = B035
        LEDArray(3, 6) = B036
        LEDArray(3, 7) = B037

        RevLEDArray = New System.Windows.Forms.Label(3, 7) {}
        RevLEDArray(0, 0) = B100
        RevLEDArray(0, 1) = B101
        RevLEDArray(0, 2) = B102
        RevLEDArray(0, 3) = B103
        RevLEDArray(0, 4) = B104
        RevLEDArray(0, 5) = B105
        RevLEDArray(0, 6) = B106
        RevLEDArray(0, 7) = B107
        RevLEDArray(1, 0) = B110
        RevLEDArray(1, 1) = B111
        RevLEDArray(1, 2) = B112
        RevLEDArray(1, 3) = B113
        RevLEDArray(1, 4) = B114
        RevLEDArray(1, 5) = B115
        RevLEDArray(1, 6) = B116
        RevLEDArray(1, 7) = B117
        RevLEDArray(2, 0) = B120
        RevLEDArray(2, 1) = B121
        RevLEDArray(2, 2) = B122
        RevLEDArray(2, 3) = B123
        RevLEDArray(2, 4) = B124
        RevLEDArray(2, 5) = B125
        RevLEDArray(2, 6) = B126
        RevLEDArray(2, 7) = B127
        RevLEDArray(3, 0) = B130
        RevLEDArray(3, 1) = B131
        RevLEDArray(3, 2) = B132
        RevLEDArray(3, 3) = B133
        RevLEDArray(3, 4) = B134
        RevLEDArray(3, 5) = B135
        RevLEDArray(3, 6) = B136
        RevLEDArray(3, 7) = B137

        ' Mask stays 1 and is shifted per bit, so the Byte shift covers bits 0 to 7.
        Mask = 1

        For PortNum = 0 To 3
            PortArray(PortNum) = 255
        Next PortNum

        MaxOutputPort = Val(tbNumOutPorts.Text)
        ' Only ports below the output count are rebuilt; the rest keep 255. Example: count 1 with
        ' B101 and B103 Red gives port 0 = 255 And Not 2 And Not 8 = &HF5.
        For PortNum = 0 To MaxOutputPort - 1
            ' Rows 0 to 3 use the B1xx grid; rows 4 and up use the B0xx grid.
            If PortNum < 4 Then
                For BitNum = 0 To 7
                    If RevLEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Red Then
                        PortArray(PortNum) = PortArray(PortNum) And Not (Mask << BitNum)
                    End If
                Next BitNum
            Else
                For BitNum = 0 To 7
                    If LEDArray(PortNum - 4, BitNum).ForeColor = System.Drawing.Color.Red Then
                        PortArray(PortNum) = PortArray(PortNum) And Not (Mask << BitNum)
                    End If
                Next BitNum
            End If
        Next PortNum

    End Sub

    ''' <summary>
    ''' Shows the selected board's current port state after Get Devices and after each change of
    ''' board.
    ''' </summary>
    Private Sub ShowPorts()
        ReadPorts()
    End Sub

    ''' <summary>
    ''' Reads each port with its own call on one opened handle, inputs first and then outputs, and
    ''' repaints only after every read has succeeded. Any failed read shows errMsg, closes the
    ''' handle and leaves the labels as they were.
    ''' </summary>
    Private Sub ReadPorts()
        Dim errMsg As System.Text.StringBuilder
        Dim hDIO As Integer
        Dim ret As Integer
        Dim portData As Byte
        Dim MaxInputPort As Integer
        Dim MaxOutputPort As Integer
        Dim PortNum As Integer
        Dim InputArray(3) As Byte
        Dim OutputArray(3) As Byte

        ' A zero or non-numeric input count skips the board entirely, so no output ports are read
        ' either.
        If Val(tbNumInPorts.Text) < 1 Then
            Exit Sub
        End If

        Dim SerialNum As String
        errMsg = New System.Text.StringBuilder(513)
        ' Uses the serial number selected in ComboBox1, which Command1_Click selects after
        ' listing.
        SerialNum = ComboBox1.SelectedItem.ToString

        ret = RP_OpenDIO(SerialNum, hDIO)

        If (ret = 0) Then

            MaxInputPort = Val(tbNumInPorts.Text)

            For PortNum = 0 To MaxInputPort - 1
                ' Input ports are addressed by their index: 0, 1, 2 and so on.
                ret = RP_ReadPort(hDIO, CType(PortNum, Byte), portData, errMsg)
                If ret = 0 Then
                    InputArray(PortNum) = portData
                Else
                    Text1.Text = errMsg.ToString
                    RP_CloseDIO(hDIO)
                    Exit Sub
                End If
            Next PortNum

            ' Capped at 4 like SetOutputs, because OutputArray and the B1xx grid have four rows.
            MaxOutputPort = Math.Min(Val(tbNumOutPorts.Text), 4)

            For PortNum = 0 To MaxOutputPort - 1
                ' Output ports are addressed from 16, so output port 2 is read as port number 18.
                ret = RP_ReadPort(hDIO, CType(PortNum + 16, Byte), portData, errMsg)
                If ret = 0 Then
                    OutputArray(PortNum) = portData
                Else
                    Text1.Text = errMsg.ToString
                    RP_CloseDIO(hDIO)
                    Exit Sub
                End If
            Next PortNum

            ' Entries that were never read are zero, but SetInputs and SetOutputs paint only up to
            ' the same counts used here.
            SetInputs(InputArray)
            SetOutputs(OutputArray)

            RP_CloseDIO(hDIO)

        Else

            Text1.Text = "RP_OPENDIO Error"

        End If

    End Sub

    ''' <summary>
    ''' One call returns inputs in PortsLP and outputs in PortsHP. On failure the indicators are left
    ''' as they were.
    ''' </summary>
    Private Sub ReadAll()
        Dim errMsg As System.Text.StringBuilder
        Dim hDIO As Integer
        Dim ret As Integer
        Dim PortsLP, PortsHP As Integer
        Dim InputArray(3) As Byte
        Dim PortNum As Integer
        Dim OutputArray(3) As Byte

        ' Same input-count gate as ReadPorts.
        If Val(tbNumInPorts.Text) < 1 Then
            Exit Sub
        End If

        Dim SerialNum As String
        errMsg = New System.Text.StringBuilder(513)
        SerialNum = ComboBox1.SelectedItem.ToString

        ret = RP_OpenDIO(SerialNum, hDIO)

        If (ret = 0) Then

            ' One call fetches all ports, so unlike ReadPorts there is no failure between
            ' individual ports.
            ret = RP_ReadAll(hDIO, PortsLP, PortsHP, errMsg)

            If ret = 0 Then

                ' Counting down from 3 takes the low byte first, so port 3 gets the least
                ' significant byte and port 0 the most significant. Example: PortsLP = &H12345678
                ' gives ports 0..3 = &H12, &H34, &H56, &H78. The &HFF mask keeps the sign of the
                ' shifted value from reaching the bytes.
                For PortNum = 3 To 0 Step -1

                    InputArray(PortNum) = CType(PortsLP And &HFF, Byte)
                    OutputArray(PortNum) = CType(PortsHP And &HFF, Byte)
                    PortsLP = PortsLP >> 8
                    PortsHP = PortsHP >> 8

                Next PortNum
            Else
                Text1.Text = errMsg.ToString
                RP_CloseDIO(hDIO)
                Exit Sub
            End If

            ' The unpack fills all four entries, but the painters still stop at the counted ports.
            SetInputs(InputArray)
            SetOutputs(OutputArray)

            RP_CloseDIO(hDIO)

        Else

            Text1.Text = "RP_OPENDIO Error"

        End If

    End Sub

    ''' <summary>
    ''' Serial-number variant of ReadAll: no handle is opened or closed, and on failure only Text1
    ''' changes while the labels keep their colours.
    ''' </summary>
    Private Sub ReadAllSN()
        Dim errMsg As System.Text.StringBuilder
        Dim ret As Integer
        Dim PortsLP, PortsHP As Integer
        Dim InputArray(3) As Byte
        Dim PortNum As Integer
        Dim OutputArray(3) As Byte

        If Val(tbNumInPorts.Text) < 1 Then
            Exit Sub
        End If

        Dim SerialNum As String
        errMsg = New System.Text.StringBuilder(513)
        SerialNum = ComboBox1.SelectedItem.ToString

        ret = RP_ReadAll_SN(SerialNum, PortsLP, PortsHP, errMsg)

        If ret = 0 Then

            ' Same unpack as ReadAll: port 3 takes the least significant byte of each word.
            For PortNum = 3 To 0 Step -1

                InputArray(PortNum) = CType(PortsLP And &HFF, Byte)
                OutputArray(PortNum) = CType(PortsHP And &HFF, Byte)
                PortsLP = PortsLP >> 8
                PortsHP = PortsHP >> 8

            Next PortNum

            SetInputs(InputArray)
            SetOutputs(OutputArray)

        Else
            Text1.Text = errMsg.ToString
        End If

    End Sub

    ''' <summary>
    ''' Writes the output ports one at a time from the label colours, each at port number 16 plus
    ''' its index. It stops at the first failed write after closing the handle, so earlier ports
    ''' stay written.
    ''' </summary>
    Private Sub WriteOutputs()
        Dim errMsg As System.Text.StringBuilder
        Dim hDIO As Integer
        Dim ret As Integer
        Dim PortNum As Integer
        Dim SerialNum As String
        Dim OutputArray(7) As Byte
        Dim MaxOutputPort As Integer

        ' Every entry starts at 255 because GetOutputs resets only entries 0 to 3 and leaves
        ' higher entries as passed.
        OutputArray(0) = 255
        OutputArray(1) = 255
        OutputArray(2) = 255
        OutputArray(3) = 255
        OutputArray(4) = 255
        OutputArray(5) = 255
        OutputArray(6) = 255
        OutputArray(7) = 255

        ' With no output ports nothing is opened or written.
        If Val(tbNumOutPorts.Text) < 1 Then
            Exit Sub
        End If

        errMsg = New System.Text.StringBuilder(513)

        SerialNum = ComboBox1.SelectedItem.ToString

        ret = RP_OpenDIO(SerialNum, hDIO)

        If (ret = 0) Then

            ' Unlike SetOutputs this count is not capped at 4; ports 4 to 7 come from the B0xx
            ' grid through GetOutputs.
            MaxOutputPort = Val(tbNumOutPorts.Text)

            GetOutputs(OutputArray)

            For PortNum = 0 To MaxOutputPort - 1
                ' Output index 0 goes out as port number 16, matching the addressing in ReadPorts.
                ret = RP_WritePort(hDIO, CType(PortNum + 16, Byte), OutputArray(PortNum), errMsg)

                If ret <> 0 Then
                    Text1.Text = errMsg.ToString
                    RP_CloseDIO(hDIO)
                    Exit Sub
                End If
            Next PortNum

            RP_CloseDIO(hDIO)

        Else

            Text1.Text = "RP_OPENDIO Error"

        End If

    End Sub

    ''' <summary>
    ''' Writes every output port in one call on an opened handle, packing eight bytes into two
    ''' 32-bit words; the handle is closed whether or not the write succeeds.
    ''' </summary>
    Private Sub WriteAll()
        Dim errMsg As System.Text.StringBuilder
        Dim hDIO As Integer
        Dim ret As Integer
        Dim PortNum As Integer
        Dim SerialNum As String
        Dim OutputArray(7) As Byte
        Dim PortsLP As Integer
        Dim PortsHP As Integer

        ' All eight start at 255 so ports beyond the output count are packed as 255, since
        ' GetOutputs leaves them untouched.
        OutputArray(0) = 255
        OutputArray(1) = 255
        OutputArray(2) = 255
        OutputArray(3) = 255
        OutputArray(4) = 255
        OutputArray(5) = 255
        OutputArray(6) = 255
        OutputArray(7) = 255
        PortsLP = -1
        PortsHP = -1

        If Val(tbNumOutPorts.Text) < 1 Then
            Exit Sub
        End If

        errMsg = New System.Text.StringBuilder(513)

        SerialNum = ComboBox1.SelectedItem.ToString

        ret = RP_OpenDIO(SerialNum, hDIO)

        If (ret = 0) Then

            GetOutputs(OutputArray)

            ' Packing mirrors the unpack order in ReadAll, so port 0 ends in the high byte. The
            ' four 8-bit shifts push all of the -1 start value out. After each shift the low byte
            ' is zero, so adding a byte never carries. Example: ports 0..3 = &H12, &H34, &H56,
            ' &H78 give PortsLP = &H12345678.
            For PortNum = 0 To 7
                If PortNum < 4 Then
                    PortsLP = (PortsLP << 8)
                    PortsLP = PortsLP + OutputArray(PortNum)
                Else
                    PortsHP = (PortsHP << 8)
                    PortsHP = PortsHP + OutputArray(PortNum)
                End If
            Next PortNum

            ' PortsHP carries entries 4 to 7 in the same byte order; &HAA in each gives
            ' &HAAAAAAAA, which is a negative Integer and is passed as is.
            ret = RP_WriteAll(hDIO, PortsLP, PortsHP, errMsg)

            ' A failed write still falls through to close the handle.
            If ret <> 0 Then
                Text1.Text = errMsg.ToString
            End If

            RP_CloseDIO(hDIO)

        Else

            Text1.Text = "RP_OPENDIO Error"

        End If

    End Sub

    ''' <summary>
    ''' Writes all output ports in one call addressed by serial number. PortsLP carries ports 0 to 3
    ''' and PortsHP ports 4 to 7.
    ''' </summary>
    Private Sub WriteAllSN()
        Dim errMsg As System.Text.StringBuilder
        Dim ret As Integer
        Dim PortNum As Integer
        Dim OutputArray(7) As Byte
        Dim PortsLP As Integer
        Dim PortsHP As Integer
        Dim SerialNum As String

        ' Prefilled for the same reason as in WriteAll: GetOutputs resets only entries 0 to 3.
        OutputArray(0) = 255
        OutputArray(1) = 255
        OutputArray(2) = 255
        OutputArray(3) = 255
        OutputArray(4) = 255
        OutputArray(5) = 255
        OutputArray(6) = 255
        OutputArray(7) = 255
        PortsLP = -1
        PortsHP = -1

        If Val(tbNumOutPorts.Text) < 1 Then
            Exit Sub
        End If

        errMsg = New System.Text.StringBuilder(513)
        SerialNum = ComboBox1.SelectedItem.ToString

        ' The label state is read without opening any handle, as the serial-number write needs
        ' none.
        GetOutputs(OutputArray)

        ' Same packing as WriteAll: ports 0 to 3 go into PortsLP and ports 4 to 7 into PortsHP, with
        ' the lowest port in the high byte.
        For PortNum = 0 To 7
            If PortNum < 4 Then
                PortsLP = (PortsLP << 8)
                PortsLP = PortsLP + OutputArray(PortNum)
            Else
                PortsHP = (PortsHP << 8)
                PortsHP = PortsHP + OutputArray(PortNum)
            End If
        Next PortNum

        ' With no handle involved, a failure leaves nothing to close; only Text1 changes.
        ret = RP_WriteAll_SN(SerialNum, PortsLP, PortsHP, errMsg)

        If ret <> 0 Then
            Text1.Text = errMsg.ToString
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Turns every counted output label Gray, which GetOutputs reads as a set bit, then writes port
    ''' by port, so each counted port receives 255. Ports 4 and up use the B0xx labels at row
    ''' PortNum - 4.
    ''' </summary>
    Private Sub tsmiClearOutputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiClearOutputs.Click
        Dim LEDArray(,) As System.Windows.Forms.Label
        Dim RevLEDArray(,) As System.Windows.Forms.Label
        Dim PortNum As Integer
        Dim BitNum As Integer
        Dim MaxOutputPort As Integer

        LEDArray = New System.Windows.Forms.Label(3, 7) {}
        LEDArray(0, 0) = B000
        LEDArray(0, 1) = B001
        LEDArray(0, 2) = B002
        LEDArray(0, 3) = B003
        LEDArray(0, 4) = B004
        LEDArray(0, 5) = B005
        LEDArray(0, 6) = B006
        LEDArray(0, 7) = B007
        LEDArray(1, 0) = B010
        LEDArray(1, 1) = B011
        LEDArray(1, 2) = B012
        LEDArray(1, 3) = B013
        LEDArray(1, 4) = B014
        LEDArray(1, 5) = B015
        LEDArray(1, 6) = B016
        LEDArray(1, 7) = B017
        LEDArray(2, 0) = B020
        LEDArray(2, 1) = B021
        LEDArray(2, 2) = B022
        LEDArray(2, 3) = B023
        LEDArray(2, 4) = B024
        LEDArray(2, 5) = B025
        LEDArray(2, 6) = B026
        LEDArray(2, 7) = B027
        LEDArray(3, 0) = B030
        LEDArray(3, 1) = B031
        LEDArray(3, 2) = B032
        LEDArray(3, 3) = B033
        LEDArray(3, 4) = B034
        LEDArray(3, 5) = B035
        LEDArray(3, 6) = B036
        LEDArray(3, 7) = B037

        RevLEDArray = New System.Windows.Forms.Label(3, 7) {}
        RevLEDArray(0, 0) = B100
        RevLEDArray(0, 1) = B101
        RevLEDArray(0, 2) = B102
        RevLEDArray(0, 3) = B103
        RevLEDArray(0, 4) = B104
        RevLEDArray(0, 5) = B105
        RevLEDArray(0, 6) = B106
        RevLEDArray(0, 7) = B107
        RevLEDArray(1, 0) = B110
        RevLEDArray(1, 1) = B111
        RevLEDArray(1, 2) = B112
        RevLEDArray(1, 3) = B113
        RevLEDArray(1, 4) = B114
        RevLEDArray(1, 5) = B115
        RevLEDArray(1, 6) = B116
        RevLEDArray(1, 7) = B117
        RevLEDArray(2, 0) = B120
        RevLEDArray(2, 1) = B121
        RevLEDArray(2, 2) = B122
        RevLEDArray(2, 3) = B123
        RevLEDArray(2, 4) = B124
        RevLEDArray(2, 5) = B125
        RevLEDArray(2, 6) = B126
        RevLEDArray(2, 7) = B127
        RevLEDArray(3, 0) = B130
        RevLEDArray(3, 1) = B131
        RevLEDArray(3, 2) = B132
        RevLEDArray(3, 3) = B133
        RevLEDArray(3, 4) = B134
        RevLEDArray(3, 5) = B135
        RevLEDArray(3, 6) = B136
        RevLEDArray(3, 7) = B137

        ' The count bounds which rows change; rows past it keep their colours, and GetOutputs
        ' ignores them.
        MaxOutputPort = Val(tbNumOutPorts.Text)
        For PortNum = 0 To MaxOutputPort - 1
            For BitNum = 0 To 7
                If (PortNum < 4) Then
                    RevLEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Gray
                Else
                    LEDArray(PortNum - 4, BitNum).ForeColor = System.Drawing.Color.Gray
                End If
            Next BitNum
        Next PortNum

        ' WriteOutputs re-reads these colours through GetOutputs, so the painting must come first.
        WriteOutputs()

    End Sub

    ''' <summary>
    ''' Turns every counted output label Red, so GetOutputs clears every bit and WriteAll sends 0
    ''' for each counted port; uncounted ports still go out as 255.
    ''' </summary>
    Private Sub tsmiSetAllOutputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiSetAllOutputs.Click
        Dim LEDArray(,) As System.Windows.Forms.Label
        Dim RevLEDArray(,) As System.Windows.Forms.Label
        Dim PortNum As Integer
        Dim BitNum As Integer
        Dim MaxOutputPort As Integer

        LEDArray = New System.Windows.Forms.Label(3, 7) {}
        LEDArray(0, 0) = B000
        LEDArray(0, 1) = B001
        LEDArray(0, 2) = B002
        LEDArray(0, 3) = B003
        LEDArray(0, 4) = B004
        LEDArray(0, 5) = B005
        LEDArray(0, 6) = B006
        LEDArray(0, 7) = B007
        LEDArray(1, 0) = B010
        LEDArray(1, 1) = B011
        LEDArray(1, 2) = B012
        LEDArray(1, 3) = B013
        LEDArray(1, 4) = B014
        LEDArray(1, 5) = B015
        LEDArray(1, 6) = B016
        LEDArray(1, 7) = B017
        LEDArray(2, 0) = B020
        LEDArray(2, 1) = B021
        LEDArray(2, 2) = B022
        LEDArray(2, 3) = B023
        LEDArray(2, 4) = B024
        LEDArray(2, 5) = B025
        LEDArray(2, 6) = B026
        LEDArray(2, 7) = B027
        LEDArray(3, 0) = B030
        LEDArray(3, 1) = B031
        LEDArray(3, 2) = B032
        LEDArray(3, 3) = B033
        LEDArray(3, 4) = B034
        LEDArray(3, 5) = B035
        LEDArray(3, 6) = B036
        LEDArray(3, 7) = B037

        RevLEDArray = New System.Windows.Forms.Label(3, 7) {}
        RevLEDArray(0, 0) = B100
        RevLEDArray(0, 1) = B101
        RevLEDArray(0, 2) = B102
        RevLEDArray(0, 3) = B103
        RevLEDArray(0, 4) = B104
        RevLEDArray(0, 5) = B105
        RevLEDArray(0, 6) = B106
        RevLEDArray(0, 7) = B107
        RevLEDArray(1, 0) = B110
        RevLEDArray(1, 1) = B111
        RevLEDArray(1, 2) = B112
        RevLEDArray(1, 3) = B113
        RevLEDArray(1, 4) = B114
        RevLEDArray(1, 5) = B115
        RevLEDArray(1, 6) = B116
        RevLEDArray(1, 7) = B117
        RevLEDArray(2, 0) = B120
        RevLEDArray(2, 1) = B121
        RevLEDArray(2, 2) = B122
        RevLEDArray(2, 3) = B123
        RevLEDArray(2, 4) = B124
        RevLEDArray(2, 5) = B125
        RevLEDArray(2, 6) = B126
        RevLEDArray(2, 7) = B127
        RevLEDArray(3, 0) = B130
        RevLEDArray(3, 1) = B131
        RevLEDArray(3, 2) = B132
        RevLEDArray(3, 3) = B133
        RevLEDArray(3, 4) = B134
        RevLEDArray(3, 5) = B135
        RevLEDArray(3, 6) = B136
        RevLEDArray(3, 7) = B137

        MaxOutputPort = Val(tbNumOutPorts.Text)
        For PortNum = 0 To MaxOutputPort - 1
            For BitNum = 0 To 7
                If (PortNum < 4) Then
                    RevLEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Red
                Else
                    LEDArray(PortNum - 4, BitNum).ForeColor = System.Drawing.Color.Red
                End If
            Next BitNum
        Next PortNum

        ' The labels are already Red here, so a failed open or write leaves them Red while the
        ' board keeps its old state.
        WriteAll()

    End Sub

    ''' <summary>
    ''' Odd bits Red and even bits Gray: GetOutputs clears bits 1, 3, 5 and 7, so each counted port
    ''' is written as 255 - 170 = 85 (&amp;H55) through WriteOutputs.
    ''' </summary>
    Private Sub tsmiSetOddOutputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiSetOddOutputs.Click
        Dim LEDArray(,) As System.Windows.Forms.Label
        Dim RevLEDArray(,) As System.Windows.Forms.Label
        Dim PortNum As Integer
        Dim BitNum As Integer
        Dim MaxOutputPort As Integer

        LEDArray = New System.Windows.Forms.Label(3, 7) {}
        LEDArray(0, 0) = B000
        LEDArray(0, 1) = B001
        LEDArray(0, 2) = B002
        LEDArray(0, 3) = B003
        LEDArray(0, 4) = B004
        LEDArray(0, 5) = B005
        LEDArray(0, 6) = B006
        LEDArray(0, 7) = B007
        LEDArray(1, 0) = B010
        LEDArray(1, 1) = B011
        LEDArray(1, 2) = B012
        LEDArray(1, 3) = B013
        LEDArray(1, 4) = B014
        LEDArray(1, 5) = B015
        LEDArray(1, 6) = B016
        LEDArray(1, 7) = B017
        LEDArray(2, 0) = B020
        LEDArray(2, 1) = B021
        LEDArray(2, 2) = B022
        LEDArray(2, 3) = B023
        LEDArray(2, 4) = B024
        LEDArray(2, 5) = B025
        LEDArray(2, 6) = B026
        LEDArray(2, 7) = B027
        LEDArray(3, 0) = B030
        LEDArray(3, 1) = B031
        LEDArray(3, 2) = B032
        LEDArray(3, 3) = B033
        LEDArray(3, 4) = B034
        LEDArray(3, 5) = B035
        LEDArray(3, 6) = B036
        LEDArray(3, 7) = B037

        RevLEDArray = New System.Windows.Forms.Label(3, 7) {}
        RevLEDArray(0, 0) = B100
        RevLEDArray(0, 1) = B101
        RevLEDArray(0, 2) = B102
        RevLEDArray(0, 3) = B103
        RevLEDArray(0, 4) = B104
        RevLEDArray(0, 5) = B105
        RevLEDArray(0, 6) = B106
        RevLEDArray(0, 7) = B107
        RevLEDArray(1, 0) = B110
        RevLEDArray(1, 1) = B111
        RevLEDArray(1, 2) = B112
        RevLEDArray(1, 3) = B113
        RevLEDArray(1, 4) = B114
        RevLEDArray(1, 5) = B115
        RevLEDArray(1, 6) = B116
        RevLEDArray(1, 7) = B117
        RevLEDArray(2, 0) = B120
        RevLEDArray(2, 1) = B121
        RevLEDArray(2, 2) = B122
        RevLEDArray(2, 3) = B123
        RevLEDArray(2, 4) = B124
        RevLEDArray(2, 5) = B125
        RevLEDArray(2, 6) = B126
        RevLEDArray(2, 7) = B127
        RevLEDArray(3, 0) = B130
        RevLEDArray(3, 1) = B131
        RevLEDArray(3, 2) = B132
        RevLEDArray(3, 3) = B133
        RevLEDArray(3, 4) = B134
        RevLEDArray(3, 5) = B135
        RevLEDArray(3, 6) = B136
        RevLEDArray(3, 7) = B137

        MaxOutputPort = Val(tbNumOutPorts.Text)
        For PortNum = 0 To MaxOutputPort - 1
            For BitNum = 0 To 7
                If (PortNum < 4) Then
                    If (BitNum Mod 2 <> 0) Then
                        RevLEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Red
                    Else
                        RevLEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Gray
                    End If
                Else
                    If (BitNum Mod 2 <> 0) Then
                        LEDArray(PortNum - 4, BitNum).ForeColor = System.Drawing.Color.Red
                    Else
                        LEDArray(PortNum - 4, BitNum).ForeColor = System.Drawing.Color.Gray
                    End If
                End If
            Next BitNum
        Next PortNum

        WriteOutputs()

    End Sub

    ''' <summary>
    ''' Even bits Red: GetOutputs clears bits 0, 2, 4 and 6, giving 255 - 85 = 170 (&amp;HAA) for
    ''' each counted port, sent in one WriteAll call.
    ''' </summary>
    Private Sub tsmiSetEvenOutputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiSetEvenOutputs.Click
        Dim LEDArray(,) As System.Windows.Forms.Label
        Dim RevLEDArray(,) As System.Windows.Forms.Label
        Dim PortNum As Integer
        Dim BitNum As Integer
        Dim MaxOutputPort As Integer

        LEDArray = New System.Windows.Forms.Label(3, 7) {}
        LEDArray(0, 0) = B000
        LEDArray(0, 1) = B001
        LEDArray(0, 2) = B002
        LEDArray(0, 3) = B003
        LEDArray(0, 4) = B004
        LEDArray(0, 5) = B005
        LEDArray(0, 6) = B006
        LEDArray(0, 7) = B007
        LEDArray(1, 0) = B010
        LEDArray(1, 1) = B011
        LEDArray(1, 2) = B012
        LEDArray(1, 3) = B013
        LEDArray(1, 4) = B014
        LEDArray(1, 5) = B015
        LEDArray(1, 6) = B016
        LEDArray(1, 7) = B017
        LEDArray(2, 0) = B020
        LEDArray(2, 1) = B021
        LEDArray(2, 2) = B022
        LEDArray(2, 3) = B023
        LEDArray(2, 4) = B024
        LEDArray(2, 5) = B025
        LEDArray(2, 6) = B026
        LEDArray(2, 7) = B027
        LEDArray(3, 0) = B030
        LEDArray(3, 1) = B031
        LEDArray(3, 2) = B032
        LEDArray(3, 3) = B033
        LEDArray(3, 4) = B034
        LEDArray(3, 5) = B035
        LEDArray(3, 6) = B036
        LEDArray(3, 7) = B037

        RevLEDArray = New System.Windows.Forms.Label(3, 7) {}
        RevLEDArray(0, 0) = B100
        RevLEDArray(0, 1) = B101
        RevLEDArray(0, 2) = B102
        RevLEDArray(0, 3) = B103
        RevLEDArray(0, 4) = B104
        RevLEDArray(0, 5) = B105
        RevLEDArray(0, 6) = B106
        RevLEDArray(0, 7) = B107
        RevLEDArray(1, 0) = B110
        RevLEDArray(1, 1) = B111
        RevLEDArray(1, 2) = B112
        RevLEDArray(1, 3) = B113
        RevLEDArray(1, 4) = B114
        RevLEDArray(1, 5) = B115
        RevLEDArray(1, 6) = B116
        RevLEDArray(1, 7) = B117
        RevLEDArray(2, 0) = B120
        RevLEDArray(2, 1) = B121
        RevLEDArray(2, 2) = B122
        RevLEDArray(2, 3) = B123
        RevLEDArray(2, 4) = B124
        RevLEDArray(2, 5) = B125
        RevLEDArray(2, 6) = B126
        RevLEDArray(2, 7) = B127
        RevLEDArray(3, 0) = B130
        RevLEDArray(3, 1) = B131
        RevLEDArray(3, 2) = B132
        RevLEDArray(3, 3) = B133
        RevLEDArray(3, 4) = B134
        RevLEDArray(3, 5) = B135
        RevLEDArray(3, 6) = B136
        RevLEDArray(3, 7) = B137

        MaxOutputPort = Val(tbNumOutPorts.Text)
        For PortNum = 0 To MaxOutputPort - 1
            For BitNum = 0 To 7
                If (PortNum < 4) Then
                    If (BitNum Mod 2 <> 0) Then
                        RevLEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Gray
                    Else
                        RevLEDArray(PortNum, BitNum).ForeColor = System.Drawing.Color.Red
                    End If
                Else
                    If (BitNum Mod 2 <> 0) Then
                        LEDArray(PortNum - 4, BitNum).ForeColor = System.Drawing.Color.Gray
                    Else
                        LEDArray(PortNum - 4, BitNum).ForeColor = System.Drawing.Color.Red
                    End If
                End If
            Next BitNum
        Next PortNum

        WriteAll()

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Shared handler for all 32 B1xx output labels: a click flips that label between Gray and Red
    ''' and then writes every output port by serial number, so the board follows the grid after each
    ''' click.
    ''' </summary>
    Private Sub B100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B100.Click, B101.Click, B102.Click, B103.Click, B104.Click, B105.Click, B106.Click, B107.Click, B117.Click, B116.Click, B115.Click, B114.Click, B113.Click, B112.Click, B111.Click, B110.Click, B137.Click, B136.Click, B135.Click, B134.Click, B133.Click, B132.Click, B131.Click, B130.Click, B127.Click, B126.Click, B125.Click, B124.Click, B123.Click, B122.Click, B121.Click, B120.Click
        ' sender is late bound under Option Strict Off; CType turns its ForeColor into a Color for
        ' the comparison, and any colour other than Gray becomes Gray.
        If (CType(sender.ForeColor, System.Drawing.Color) = System.Drawing.Color.Gray) Then
            sender.ForeColor = System.Drawing.Color.Red
        Else
            sender.ForeColor = System.Drawing.Color.Gray
        End If
        ' The write comes after the toggle, so GetOutputs sees the new colour.
        WriteAllSN()
    End Sub

    ''' <summary>
    ''' Shared handler for the B0xx labels: they act as output ports 4 to 7 only when the output
    ''' count is 5 or more, matching the rows GetOutputs reads for those ports; with fewer ports
    ''' they only display inputs and a click changes nothing.
    ''' </summary>
    Private Sub B000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click, B000.Click, B001.Click, B002.Click, B003.Click, B004.Click, B005.Click, B006.Click, B007.Click, B017.Click, B016.Click, B015.Click, B014.Click, B013.Click, B012.Click, B011.Click, B010.Click, B037.Click, B036.Click, B035.Click, B034.Click, B033.Click, B032.Click, B031.Click, B030.Click, B027.Click, B026.Click, B025.Click, B024.Click, B023.Click, B022.Click, B021.Click, B020.Click
        ' A count of 4 exits here, while a count of 8 lets a click on B000 toggle bit 0 of output
        ' port 4.
        If Val(tbNumOutPorts.Text) < 5 Then
            Exit Sub
        End If
        If CType(sender.ForeColor, System.Drawing.Color) = System.Drawing.Color.Gray Then
            sender.ForeColor = System.Drawing.Color.Red
        Else
            sender.ForeColor = System.Drawing.Color.Gray
        End If
        WriteAllSN()
    End Sub

End Class

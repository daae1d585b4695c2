Public Class ComPortSetupScreen
    Dim PortsList() As String
    Private Sub ComPortSetupScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim PortStatus As Boolean

        PortStatus = GetPortList()           ' Get available com ports 
        PortsList = IO.Ports.SerialPort.GetPortNames()  ' Build a list of COM ports on board
        PortNameList.Items.Clear()
        PortNameList.Items.AddRange(PortsList)
        Dim PortIndex
        ' FindStringExact returns the first item whose whole text equals the saved name, ignoring
        ' case, so "COM1" does not match "COM10".
        PortIndex = PortNameList.FindStringExact(My.Settings.ComPortName)
        If PortIndex = -1 Then Exit Sub ' This port does not exist
        PortNameList.Text = PortsList(PortIndex)

    End Sub

    Private Sub PortNameList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortNameList.SelectedIndexChanged
        ' The port must be closed before PortName is changed, because SerialPort will not accept a
        ' new name while open.
        If DorlaTo.ComPort.IsOpen = True Then DorlaTo.ComPort.Close()
        Dim PortName As String = PortNameList.SelectedItem.ToString()
        DorlaTo.ComPort.PortName = PortName
        My.Settings.ComPortName = PortName
    End Sub
    Private Function GetPortList() As Boolean
        Dim PortsFound() As String = IO.Ports.SerialPort.GetPortNames() ' Build a list of COM ports on board
        If DorlaTo.ComPort.IsOpen = True Then DorlaTo.ComPort.Close()
        If PortsFound.Length = 0 Then  ' No com ports available
            Try
                ' On load this runs before PortsList is assigned, so reading its Length throws and
                ' the Catch shows the warning; if PortsList is already filled, the loop only
                ' blanks its entries.
                For i = 0 To PortsList.Length - 1
                    PortsList(i) = ""
                Next
            Catch ex As Exception
                MessageBox.Show("Please ensure that a BRAVEBEX USB Interface is conected to this computer and try again.", _
                    "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End Try
            Return False
        End If
        Return True
    End Function

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.Close()
    End Sub
End Class

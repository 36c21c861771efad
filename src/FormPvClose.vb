''' <summary>
''' The power-valve close test: while the window is open, the unit drives the valve to Position.
''' In the unit's live data, address 8 turns the test on (1) or off (0), and addresses 9 and 10 hold
''' the position, low byte first. FormPvOpen runs the same test with the open position.
''' </summary>
Public Class FormPvClose
    ''' <summary>The position set on Form1's PV tab that the valve is driven to.</summary>
    Protected Overridable ReadOnly Property Position As UInt16
        Get
            Return Form1.PvClosePosition.Value
        End Get
    End Property

    ''' <summary>Starts the test and shows what the unit reports back for the position.</summary>
    Private Sub FormPvClose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim reported As String = ""
        AVR_SetAddress(8)
        For Each value As Byte In New Byte() {1, Position And 255, Position >> 8}
            If comErr = 0 Then AVR_WriteData(value)
        Next
        If comErr = 0 Then AVR_SetAddress(9)
        If comErr = 0 Then reported = Avr_ReadData()
        If comErr = 0 Then reported += Avr_ReadData()
        If comErr = 1 Then
            LabelPosition.BackColor = Color.Salmon
            LabelPosition.Text = "error"
        Else
            LabelPosition.Text = Convert16StrToDec(reported)
        End If
    End Sub

    ''' <summary>Ends the test on the unit.</summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        AVR_SetAddress(8)
        If comErr = 0 Then AVR_WriteData(0)
        Me.Close()
    End Sub
End Class

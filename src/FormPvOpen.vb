''' <summary>
''' The power-valve open test: the close test's window, driving the valve to the open position.
''' </summary>
Public Class FormPvOpen
    Protected Overrides ReadOnly Property Position As UInt16
        Get
            Return Form1.PvOpenPosition.Value
        End Get
    End Property
End Class

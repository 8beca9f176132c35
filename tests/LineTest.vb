' Calls Setdata_read directly on the UI thread, without running Main, and checks that SetData and
' SetDataRead for unit 1 take the values seeded in Controller.Units(1).
Imports DALNELOR
Imports DALNELOR.ACx_INT
Imports ShinkoComm_V100

Public Class LineTest

    <Fact>
    Public Sub SetdataReadFillsSetDataWithWhatTheUnitHolds()
        UI.Run(Sub()
                   LoadCommands()
                   Controller.Units(1).Registers(&H31) = 1370
                   ' Registers hold 16-bit values; 65336 must come back as the signed Short shown.
                   Controller.Units(1).Registers(&H32) = &HFF38    ' -200
                   Controller.Units(1).Registers(&H1110) = 250
                   ACxCom.PortOpen()
                   WaitData = 0
                   Setdata_read(1, 1, 0)
                   Assert.Equal(1370S, SetData(1, Com_0031))
                   Assert.Equal(-200S, SetData(1, Com_0032))
                   Assert.Equal(250S, SetData(1, Com_1110))
                   Assert.Equal(1S, SetDataRead(1))
               End Sub)
    End Sub

End Class

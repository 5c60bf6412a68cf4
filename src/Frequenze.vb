''' <summary>
''' The radio bands the radio models may use, in Hz, in the order of the band list
''' (formBase.InitComboSparse). ScanQuarzo looks a frequency up in it.
''' </summary>
Public Class Frequenze
    Public Structure Quarzo
        Public fMin As UInteger
        Public fMax As UInteger
    End Structure

    Public myTab() As Quarzo
    Public nfItem As Integer

    Public Sub CreaTabQuarzi()
        myTab = New Quarzo() {
            New Quarzo With {.fMin = myGlobal.Range.VHFMIN, .fMax = myGlobal.Range.VHFMAX},
            New Quarzo With {.fMin = myGlobal.Range.BVHF169_min, .fMax = myGlobal.Range.BVHF169_max},
            New Quarzo With {.fMin = myGlobal.Range.UHFMIN, .fMax = myGlobal.Range.UHFMAX},
            New Quarzo With {.fMin = myGlobal.Range.BUHF433_min, .fMax = myGlobal.Range.BUHF433_max},
            New Quarzo With {.fMin = myGlobal.Range.BUHF436_min, .fMax = myGlobal.Range.BUHF436_max},
            New Quarzo With {.fMin = 869400000UI, .fMax = 869650000UI}}
        nfItem = myTab.Length
    End Sub
End Class

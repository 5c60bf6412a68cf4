Option Explicit On
''' <summary>
''' Default values for the device's reserved EEPROM area. The battery thresholds descend:
''' RestoreBATT 3900 &gt; LowBATT 3650 &gt; AlertBATT 3500 &gt; DeadBATT 3400.
''' </summary>
Public Class clsEEPROM
    'EEPROM riservata
    Public CalibraFRC As UInt16 = 10            'Calibrazione dell'oscillatore(cristallo)
    Public AdjustTEMP As UInt16 = 9             'Correzione della del sensore di temperatura
    Public AdjustVBATT As UInt16 = 37500        'Correzione della lettura della tensione di alimentazione del sistema
    Public OneStepVBATT As UInt16 = 73          'dimensione dell'unita di misura minima del A/D della tensione
    Public LowBATT As UInt16 = 3650             'Batteria sotto i 3,7 V
    Public AlertBATT As UInt16 = 3500           'Batteria pronta ad esaurirsi
    Public DeadBATT As UInt16 = 3400            'Batteria da sostituire al piu' presto
    Public RestoreBATT As UInt16 = 3900
    Public Prescaler As UInt16 = 10             'Prescaler per calcolo del tempo per la comunicazione con la stazione base
    Public Stocked As UInt16 = 36               'Eventi memorizzabili nella EEPROM
    Public SyncSec As Int16 = 8                 'Diametro in secondi usato nella sincronizzazione
    Public TIMECAR As UInt16 = 3600             'Intervallo in secondi per la ricarica della batteria
    ''' <summary>
    ''' VB bounds are inclusive, so these arrays hold 14 and 64 bytes.
    ''' </summary>
    Public myDummy(13) As Byte                  'Usata per evitare il mis-alignment
    Public Dummy(63) As Byte                    'Usata dal sistema e da porre a FF
End Class

Partial Public Class F5xx8
   Implements System.ComponentModel.INotifyPropertyChanged

#Region " PUBLIC "

#Region " CONSTRUCTORS "
   ''' <summary>
   ''' Class Constructor.
   ''' </summary>
   ''' <param name="ioConfiguration">FTDI GPIO configuration.</param>
   ''' <param name="IoLevelShifterConfiguration">FTDI GPIO level shifter IC configuration.</param>
   Public Sub New(ByRef ioConfiguration As MilaTia.FTDI_BOARD_CONFIGURATION, ByRef IoLevelShifterConfiguration As MilaTia.FTDI_BOARD_CONFIGURATION)

      SetRegisterAddressesAndMasks()
      DefineTypes()

      setDefaultTxGainLut()
      setDefaultRxGainLut()

      DefineDeviceStructures()
      ' The board opens only after the register map, gain tables and device options are built.
      InstantiateIoInterface(ioConfiguration, IoLevelShifterConfiguration)
      ' Default register values load last, after the serial bus board opens.
      SetDefaultValue()

   End Sub


#End Region ' CONSTRUCTORS

#End Region ' PUBLIC

End Class

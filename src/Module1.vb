''' <summary>
''' Gathers fourteen pin picture boxes and their direction labels from the default Form1 instance
''' into two arrays that share one index order.
''' </summary>
Module Module1
    ''' <summary>
    ''' Entries run from Port D pin 13 down to Rx and Tx, and index i here matches index i in
    ''' dirLabels, so Rx and Tx pair with Dir1 and Dir0.
    ''' </summary>
    Public stateBoxs() As PictureBox = {Form1.PortDLed13, Form1.PortDLed12, Form1.PortDLed11, Form1.PortDLed10, Form1.PortDLed9, Form1.PortDLed8, Form1.PortBLed7, Form1.PortBLed6, Form1.PortBLed5, Form1.PortBLed4, Form1.PortBLed3, Form1.PortBLed2, Form1.PortBLedRx, Form1.PortBLedTx}
    ''' <summary>
    ''' Both arrays are built when the module is first used, so they point to the default Form1's
    ''' controls and not to any Form1 created with New.
    ''' </summary>
    Public dirLabels() As Label = {Form1.PortDDir13Label, Form1.PortDDir12Label, Form1.PortDDir11Label, Form1.PortDDir10Label, Form1.PortDDir9Label, Form1.PortDDir8Label, Form1.PortBDir7Label, Form1.PortBDir6Label, Form1.PortBDir5Label, Form1.PortBDir4Label, Form1.PortBDir3Label, Form1.PortBDir2Label, Form1.PortBDir1Label, Form1.PortBDir0Label}
End Module

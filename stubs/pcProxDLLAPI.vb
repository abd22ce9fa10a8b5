' Stand-in for the RF IDeas pcProx RFID reader API (pcProxAPI.dll, module pcProxDLLAPI), which is
' not available here. It is a plain replacement for the device: no reader is attached, so it holds
' the card that is "on the reader" in CardOnReader (Nothing when no card is presented). Only the
' members that the program calls are here: usbConnect (frmMembers.ConnectReader), getActiveID and
' getActiveID_byte (frmEnrollRFID's polling timer).
Public Module pcProxDLLAPI

    ''' <summary>The ID bytes of the card presented to the reader, or Nothing when none is.</summary>
    Public CardOnReader As Byte() = Nothing

    ''' <summary>True after usbConnect.</summary>
    Public Connected As Boolean = False

    ''' <summary>Connects to the reader: returns 1 when connected (the stand-in always connects).</summary>
    Public Function usbConnect() As Integer
        Connected = True
        Return 1
    End Function

    ''' <summary>Reads the active card into the API's buffer; returns the number of ID bits read,
    ''' 0 when no card is on the reader.</summary>
    Public Function getActiveID(ByVal bufSize As Short) As Short
        If CardOnReader Is Nothing OrElse CardOnReader.Length = 0 Then Return 0
        Return CShort(Math.Min(CardOnReader.Length, bufSize) * 8)
    End Function

    ''' <summary>Byte n of the active card's ID (0 beyond its length).</summary>
    Public Function getActiveID_byte(ByVal n As Short) As Byte
        If CardOnReader Is Nothing OrElse n < 0 OrElse n >= CardOnReader.Length Then Return 0
        Return CardOnReader(n)
    End Function

End Module

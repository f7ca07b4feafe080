''' <summary>
''' One command transaction: what BackgroundWorkerSend_DoWork sent and what came back.
''' </summary>
Public Class sendResult
    ''' <summary>
    ''' Every field starts as an empty string, False or 0 rather than Nothing, so a command that got
    ''' no reply still reads as empty or False in each field.
    ''' </summary>
    Public timeStamp As String = ""
    Public originalCommand As String = ""
    Public convertedCommand As String = ""
    Public checkSum As String = ""
    Public tag As String = ""
    Public responseBeforeCommand As String = ""
    Public responseFull As String = ""
    Public responseFullNonPrinting As String = ""
    Public responseWithoutEcho As String = ""
    Public responseNumeric As String = ""
    Public shouldPrint As Boolean
    Public programCode As Boolean
    Public responseExpected As Boolean
    Public connection As Boolean
    Public responded As Boolean
    Public questionReceived As Boolean
    Public ackReceived As Boolean
    Public nakReceived As Boolean
    Public echoed As Boolean
    Public responseInteger As Integer
    Public responseFloat As Double
End Class

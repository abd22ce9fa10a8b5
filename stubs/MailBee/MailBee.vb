' Replacement for MailBee.NET (commercial, served by no package registry): namespace MailBee.
' Only the members that the program's files call, written from those callers; the mail work is
' handed on to MailKit/MimeKit 4.11.0. The key set on MailBee.Global.LicenseKey is kept and not
' checked (no caller reads it).
Imports System.IO
Imports System.Text
Imports MailKit

Namespace MailBee

    ''' <summary>Holds the key the forms set before they create a mail object.</summary>
    Public NotInheritable Class [Global]
        Private Sub New()
        End Sub

        Public Shared Property LicenseKey As String
    End Class

    ''' <summary>
    ''' Passed to Login. The values are this replacement's own; for every value MailKit picks the
    ''' best mechanism the server offers (SASL, APOP, USER/PASS, LOGIN).
    ''' </summary>
    <Flags>
    Public Enum AuthenticationMethods
        Auto = 0
        Any = 1
        All = 4095
    End Enum

    ''' <summary>Log.Format. The callers set Extended or CType(2, ...), both meaning Extended.</summary>
    Public Enum LogFormatOptions
        Extended = 2
    End Enum

    ''' <summary>Raised by Smtp, Pop3 and Imap when the server or the connection fails.</summary>
    Public Class MailBeeException
        Inherits Exception

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>
    ''' The protocol log of a Smtp, Pop3 or Imap object: when Enabled and Filename are set, the
    ''' session's commands and replies are appended to the file (passwords are masked).
    ''' </summary>
    Public Class Logger
        Private ReadOnly _sync As New Object
        Private _atLineStart As Boolean = True

        Public Property Enabled As Boolean
        Public Property Filename As String
        Public Property Format As LogFormatOptions
        ''' <summary>When True, logging stops after the first error (the error is logged first).</summary>
        Public Property DisableOnException As Boolean

        ''' <summary>Empties the log file.</summary>
        Public Sub Clear()
            If String.IsNullOrEmpty(Filename) Then Exit Sub
            SyncLock _sync
                Try
                    File.WriteAllText(Filename, String.Empty)
                Catch ex As IOException
                Catch ex As UnauthorizedAccessException
                End Try
                _atLineStart = True
            End SyncLock
        End Sub

        Friend Sub Write(prefix As String, text As String)
            If Not Enabled OrElse String.IsNullOrEmpty(Filename) Then Exit Sub
            SyncLock _sync
                Dim sb As New StringBuilder
                For Each ch As Char In text
                    If _atLineStart Then
                        If Format = LogFormatOptions.Extended Then sb.Append("[" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & "] ")
                        sb.Append(prefix)
                        _atLineStart = False
                    End If
                    sb.Append(ch)
                    If ch = ControlChars.Lf Then _atLineStart = True
                Next
                Try
                    File.AppendAllText(Filename, sb.ToString, New UTF8Encoding(False))
                Catch ex As IOException
                Catch ex As UnauthorizedAccessException
                End Try
            End SyncLock
        End Sub

        Friend Sub WriteLine(prefix As String, text As String)
            If Not _atLineStart Then Write("", vbCrLf)
            Write(prefix, text & vbCrLf)
        End Sub

        ''' <summary>Logs a failure, stops logging if DisableOnException, and gives the exception to throw.</summary>
        Friend Function Fail(ex As Exception) As MailBeeException
            Dim mbe = TryCast(ex, MailBeeException)
            If mbe Is Nothing Then mbe = New MailBeeException(ex.Message, ex)
            WriteLine("ERROR: ", mbe.Message)
            If DisableOnException Then Enabled = False
            Return mbe
        End Function
    End Class

    ''' <summary>Hands MailKit's protocol traffic to a Logger.</summary>
    Friend NotInheritable Class LoggerAdapter
        Implements IProtocolLogger

        Private ReadOnly _log As Logger
        Private Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

        Public Sub New(log As Logger)
            _log = log
        End Sub

        Public Property AuthenticationSecretDetector As IAuthenticationSecretDetector Implements IProtocolLogger.AuthenticationSecretDetector

        Public Sub LogConnect(uri As Uri) Implements IProtocolLogger.LogConnect
            _log.WriteLine("", "Connected to " & uri.ToString)
        End Sub

        Public Sub LogClient(buffer() As Byte, offset As Integer, count As Integer) Implements IProtocolLogger.LogClient
            Dim text As String = Latin1.GetString(buffer, offset, count)
            If AuthenticationSecretDetector IsNot Nothing Then
                Dim secrets = AuthenticationSecretDetector.DetectSecrets(buffer, offset, count)
                If secrets IsNot Nothing AndAlso secrets.Count > 0 Then
                    Dim sb As New StringBuilder(text)
                    For i As Integer = secrets.Count - 1 To 0 Step -1
                        Dim s = secrets(i)
                        sb.Remove(s.StartIndex - offset, s.Length)
                        sb.Insert(s.StartIndex - offset, "********")
                    Next
                    text = sb.ToString
                End If
            End If
            _log.Write("C: ", text)
        End Sub

        Public Sub LogServer(buffer() As Byte, offset As Integer, count As Integer) Implements IProtocolLogger.LogServer
            _log.Write("S: ", Latin1.GetString(buffer, offset, count))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

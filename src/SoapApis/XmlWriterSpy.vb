Imports System.IO
Imports System.Xml

Namespace SoapApis

    ''' <summary>
    ''' Wraps the writer a proxy sends its message through: every write goes on to that writer and is
    ''' also kept as text (Xml). Header strings given by AddHeader are written as raw XML into the
    ''' message's SOAP header, which is opened before the Body when the message has none.
    ''' </summary>
    Public Class XmlWriterSpy
        Inherits XmlWriter

        Private m_objWriter As XmlWriter
        Private m_objText As New StringWriter
        Private m_objCopy As XmlTextWriter
        Private m_arrHeaders As New ArrayList
        Private m_iDepth As Integer
        Private m_bInHeader As Boolean
        Private m_bHeadersWritten As Boolean

        ''' <summary>
        ''' The copy writes into m_objText, so Xml holds the text as it was passed to the proxy's
        ''' writer, plus any headers this class injects.
        ''' </summary>
        Public Sub New(objWriter As XmlWriter)
            m_objWriter = objWriter
            m_objCopy = New XmlTextWriter(m_objText)
        End Sub

        ''' <summary>
        ''' Strings are kept in the order given and later written verbatim with WriteRaw, so each
        ''' must already be well-formed XML; only strings added before the Envelope's first Header
        ''' or Body child starts are ever written.
        ''' </summary>
        Public Sub AddHeader(szHeader As String)
            m_arrHeaders.Add(szHeader)
        End Sub

        Public ReadOnly Property Xml As String
            Get
                ' XmlTextWriter buffers its output, so it is flushed before the StringWriter's
                ' text is read; otherwise the last writes could be missing.
                m_objCopy.Flush()
                Return m_objText.ToString()
            End Get
        End Property

        ''' <summary>
        ''' m_bHeadersWritten makes this run once per instance, so a message with a Header and then
        ''' a Body gets the strings only in the Header. Going through the WriteRaw override sends
        ''' each string to both writers.
        ''' </summary>
        Private Sub WriteHeaders()
            If Not m_bHeadersWritten Then
                m_bHeadersWritten = True
                For Each szHeader As String In m_arrHeaders
                    WriteRaw(szHeader)
                Next
            End If
        End Sub

        Public Overrides Sub WriteStartElement(prefix As String, localName As String, ns As String)
            ' Depth 1 is a child of the Envelope: a Header written by the proxy takes the headers at
            ' its end, and a Body with no Header before it gets one of its own.
            If m_iDepth = 1 AndAlso m_arrHeaders.Count > 0 Then
                If localName = "Header" Then
                    m_bInHeader = True
                ElseIf localName = "Body" AndAlso Not m_bHeadersWritten Then
                    ' The new Header goes straight to both writers, not through this class's
                    ' WriteStartElement, so m_iDepth stays 1 and the Body below is still written
                    ' as a direct Envelope child. The Header takes the Body's prefix and
                    ' namespace.
                    m_objWriter.WriteStartElement(prefix, "Header", ns)
                    m_objCopy.WriteStartElement(prefix, "Header", ns)
                    WriteHeaders()
                    m_objWriter.WriteEndElement()
                    m_objCopy.WriteEndElement()
                End If
            End If
            ' The depth is raised only after the check, because the check concerns the element's
            ' parent level. Starting the Envelope takes it from 0 to 1.
            m_iDepth += 1
            m_objWriter.WriteStartElement(prefix, localName, ns)
            m_objCopy.WriteStartElement(prefix, localName, ns)
        End Sub

        Private Sub EndElement()
            ' Example: starting the Envelope gives depth 1 and starting its Header gives 2.
            ' Closing the Header drops depth back to 1 with m_bInHeader set, so the strings are
            ' written here, just before the Header's closing tag.
            m_iDepth -= 1
            If m_iDepth = 1 AndAlso m_bInHeader Then
                m_bInHeader = False
                WriteHeaders()
            End If
        End Sub

        Public Overrides Sub WriteEndElement()
            ' EndElement has to run before the end tag is written. If the order were swapped, the
            ' injected strings would land after the Header closes instead of inside it.
            EndElement()
            m_objWriter.WriteEndElement()
            m_objCopy.WriteEndElement()
        End Sub

        Public Overrides Sub WriteFullEndElement()
            ' This takes the same depth and header path as WriteEndElement, so a Header closed
            ' with a full end tag also receives the strings.
            EndElement()
            m_objWriter.WriteFullEndElement()
            m_objCopy.WriteFullEndElement()
        End Sub

        Public Overrides ReadOnly Property WriteState As WriteState
            Get
                ' Only the real writer's state is reported. Callers checking WriteState see the
                ' message writer, never the copy.
                Return m_objWriter.WriteState
            End Get
        End Property

        Public Overrides Sub Flush()
            m_objWriter.Flush()
            m_objCopy.Flush()
        End Sub

        Public Overrides Sub Close()
            ' Only the proxy's writer is closed. The copy is flushed but left open, so Xml can
            ' still be read after the message is sent.
            m_objWriter.Close()
            m_objCopy.Flush()
        End Sub

        Public Overrides Function LookupPrefix(ns As String) As String
            ' Prefix lookups use the real writer's namespace scope; the copy is never consulted.
            Return m_objWriter.LookupPrefix(ns)
        End Function

        Public Overrides Sub WriteBase64(buffer() As Byte, index As Integer, count As Integer)
            m_objWriter.WriteBase64(buffer, index, count)
            m_objCopy.WriteBase64(buffer, index, count)
        End Sub

        Public Overrides Sub WriteCData(text As String)
            m_objWriter.WriteCData(text)
            m_objCopy.WriteCData(text)
        End Sub

        Public Overrides Sub WriteCharEntity(ch As Char)
            m_objWriter.WriteCharEntity(ch)
            m_objCopy.WriteCharEntity(ch)
        End Sub

        Public Overrides Sub WriteChars(buffer() As Char, index As Integer, count As Integer)
            m_objWriter.WriteChars(buffer, index, count)
            m_objCopy.WriteChars(buffer, index, count)
        End Sub

        Public Overrides Sub WriteComment(text As String)
            m_objWriter.WriteComment(text)
            m_objCopy.WriteComment(text)
        End Sub

        Public Overrides Sub WriteDocType(name As String, pubid As String, sysid As String, subset As String)
            m_objWriter.WriteDocType(name, pubid, sysid, subset)
            m_objCopy.WriteDocType(name, pubid, sysid, subset)
        End Sub

        Public Overrides Sub WriteEndAttribute()
            m_objWriter.WriteEndAttribute()
            m_objCopy.WriteEndAttribute()
        End Sub

        Public Overrides Sub WriteEndDocument()
            m_objWriter.WriteEndDocument()
            m_objCopy.WriteEndDocument()
        End Sub

        Public Overrides Sub WriteEntityRef(name As String)
            m_objWriter.WriteEntityRef(name)
            m_objCopy.WriteEntityRef(name)
        End Sub

        Public Overrides Sub WriteProcessingInstruction(name As String, text As String)
            m_objWriter.WriteProcessingInstruction(name, text)
            m_objCopy.WriteProcessingInstruction(name, text)
        End Sub

        Public Overrides Sub WriteRaw(buffer() As Char, index As Integer, count As Integer)
            m_objWriter.WriteRaw(buffer, index, count)
            m_objCopy.WriteRaw(buffer, index, count)
        End Sub

        Public Overrides Sub WriteRaw(data As String)
            ' The injected header strings also pass through here, which is how they reach both the
            ' message and the copy.
            m_objWriter.WriteRaw(data)
            m_objCopy.WriteRaw(data)
        End Sub

        Public Overrides Sub WriteStartAttribute(prefix As String, localName As String, ns As String)
            m_objWriter.WriteStartAttribute(prefix, localName, ns)
            m_objCopy.WriteStartAttribute(prefix, localName, ns)
        End Sub

        Public Overrides Sub WriteStartDocument()
            m_objWriter.WriteStartDocument()
            m_objCopy.WriteStartDocument()
        End Sub

        Public Overrides Sub WriteStartDocument(standalone As Boolean)
            m_objWriter.WriteStartDocument(standalone)
            m_objCopy.WriteStartDocument(standalone)
        End Sub

        Public Overrides Sub WriteString(text As String)
            m_objWriter.WriteString(text)
            m_objCopy.WriteString(text)
        End Sub

        Public Overrides Sub WriteSurrogateCharEntity(lowChar As Char, highChar As Char)
            ' The two characters are handed on in the order received, without being checked or
            ' swapped.
            m_objWriter.WriteSurrogateCharEntity(lowChar, highChar)
            m_objCopy.WriteSurrogateCharEntity(lowChar, highChar)
        End Sub

        Public Overrides Sub WriteWhitespace(ws As String)
            m_objWriter.WriteWhitespace(ws)
            m_objCopy.WriteWhitespace(ws)
        End Sub

    End Class

End Namespace

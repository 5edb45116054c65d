' A stand-in for the invoice channel SOAP web service that the client reaches through
' WsFat.InvoiceChannelWebServiceClient, written for this project's tests and manual runs.
' It is not the real service: it serves HTTPS on 127.0.0.1:443 at /InvoiceChannel-soap/soap02,
' reads SOAP 1.1 requests in MTOM multipart/related (or plain text/xml), answers in MTOM
' multipart/related as Mono's WCF client wants, checks Basic credentials against
' data/accounts.xml and computes every answer from the invoices in data/ plus those pushed
' while it runs. Pushed invoices are kept in the store folder, which is emptied at start.
' start.sh makes the certificate, points the host names at 127.0.0.1 and starts it.
'
' Environment: IC_DATA (default ./data), IC_STORE (default /tmp/invoicechannel-store),
' IC_CERT and IC_KEY (PEM files, default ./cert.pem and ./key.pem), IC_ADDRESS (default
' 127.0.0.1), IC_PORT (default 443).

Option Strict On
Option Infer On

Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml.Linq
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.AspNetCore.Hosting
Imports Microsoft.AspNetCore.Http
Imports Microsoft.Extensions.Logging

''' <summary>
''' Serves every request through HandleAsync, which turns away other paths and methods, checks Basic
''' credentials with Authenticate, pulls the SOAP envelope and any MIME parts out of the body with
''' ReadEnvelope, and hands the first Body child to Dispatch, taking the operation name from that
''' element or else from the SOAPAction header. Main runs LoadData before the server starts because
''' Accounts and States are filled only there and Invoices starts from what it reads, while Push
''' later appends to Invoices. Dispatch's lazy results are turned into a list with ToList inside the
''' Gate lock, so a listing query can never walk Invoices while Push from another request is adding
''' to it. A SoapFault, XmlException or FormatException raised along the way becomes a Fault element
''' answered with status 500, and WriteMtomAsync wraps either kind of answer in an Envelope sent as
''' one root part of a multipart/related body.
''' </summary>
Module Program
    ReadOnly NsWs As XNamespace = "http://v20150303.ws.invoicechannel.ifin.it/"
    ReadOnly NsSoap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly NsXop As XNamespace = "http://www.w3.org/2004/08/xop/include"
    ReadOnly NsFpa As XNamespace = "http://ivaservizi.agenziaentrate.gov.it/docs/xsd/fatture/v1.2"
    ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Class Account
        Public User, Password, Producer As String
        Public Flows As List(Of XElement)
    End Class

    ''' <summary>Cycle is CA for an invoice the producer sent, CP for one it received.</summary>
    Class Invoice
        Public Uid, UidSdI, Producer, Cycle, FileName, FilePath, State, Numero, Formato As String
        Public Received, Data As DateTime
    End Class

    ''' <summary>Answered as a SOAP fault whose faultstring is the message.</summary>
    Class SoapFault
        Inherits Exception
        Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    ReadOnly Accounts As New List(Of Account)
    ReadOnly Invoices As New List(Of Invoice)
    ReadOnly States As New Dictionary(Of String, String)
    ReadOnly Gate As New Object
    Dim StoreDir As String

    Function Env(name As String, fallback As String) As String
        Dim v = Environment.GetEnvironmentVariable(name)
        Return If(String.IsNullOrEmpty(v), fallback, v)
    End Function

    Sub Main()
        Dim dataDir = Env("IC_DATA", "data")
        StoreDir = Env("IC_STORE", "/tmp/invoicechannel-store")
        LoadData(dataDir)
        If Directory.Exists(StoreDir) Then Directory.Delete(StoreDir, True)
        Directory.CreateDirectory(StoreDir)

        Dim cert = X509Certificate2.CreateFromPemFile(Env("IC_CERT", "cert.pem"), Env("IC_KEY", "key.pem"))
        Dim address = IPAddress.Parse(Env("IC_ADDRESS", "127.0.0.1"))
        Dim port = Integer.Parse(Env("IC_PORT", "443"), Inv)
        Dim builder = WebApplication.CreateBuilder()
        builder.Logging.ClearProviders()
        builder.WebHost.ConfigureKestrel(Sub(o) o.Listen(address, port, Sub(l) l.UseHttps(cert)))
        Dim app = builder.Build()
        RunExtensions.Run(app, AddressOf HandleAsync)
        System.Console.WriteLine($"InvoiceChannel stand-in: https://{address}:{port}/InvoiceChannel-soap/soap02, " &
                          $"{Accounts.Count} accounts, {Invoices.Count} invoices, store {StoreDir}")
        app.Run()
    End Sub

    Sub LoadData(dir As String)
        For Each a In XDocument.Load(Path.Combine(dir, "accounts.xml")).Root.Elements("account")
            Accounts.Add(New Account With {.User = Attr(a, "user"), .Password = Attr(a, "password"),
                                           .Producer = Attr(a, "producer"), .Flows = a.Elements("flow").ToList()})
        Next
        Dim doc = XDocument.Load(Path.Combine(dir, "invoices.xml"))
        For Each s In doc.Root.Element("states").Elements("state")
            States(Attr(s, "code")) = s.Value.Trim()
        Next
        For Each x In doc.Root.Elements().Where(Function(y) y.Name = "sent" OrElse y.Name = "received")
            Dim i As New Invoice With {.Uid = Attr(x, "uid"), .UidSdI = Attr(x, "uidSdI"), .Producer = Attr(x, "producer"),
                .Cycle = If(x.Name = "sent", "CA", "CP"), .FileName = Attr(x, "file"), .State = Attr(x, "state"),
                .FilePath = Path.Combine(dir, "fatture", Attr(x, "file")),
                .Received = DateTime.Parse(Attr(x, "received"), Inv)}
            ReadFields(i, LoadXml(File.ReadAllBytes(i.FilePath)))
            Invoices.Add(i)
        Next
    End Sub

    Function Attr(e As XElement, name As String) As String
        Return e?.Attribute(name)?.Value
    End Function

    Function LoadXml(bytes As Byte()) As XDocument
        Using ms As New MemoryStream(bytes)
            Return XDocument.Load(ms)
        End Using
    End Function

    ''' <summary>Takes FormatoTrasmissione, Numero and Data from a FatturaPA document.</summary>
    Sub ReadFields(i As Invoice, doc As XDocument)
        i.Formato = V(doc.Root, "FatturaElettronicaHeader", "DatiTrasmissione", "FormatoTrasmissione")
        i.Numero = V(doc.Root, "FatturaElettronicaBody", "DatiGenerali", "DatiGeneraliDocumento", "Numero")
        Dim d = V(doc.Root, "FatturaElettronicaBody", "DatiGenerali", "DatiGeneraliDocumento", "Data")
        If Not DateTime.TryParseExact(d, "yyyy-MM-dd", Inv, DateTimeStyles.None, i.Data) Then i.Data = DateTime.MinValue
    End Sub

    ''' <summary>The text at a path of unqualified child elements, or "" when a step is missing.</summary>
    Function V(e As XElement, ParamArray path As String()) As String
        For Each p In path
            e = e?.Element(p)
        Next
        Return If(e?.Value.Trim(), "")
    End Function

    ' ---------------------------------------------------------------- HTTP and SOAP envelope

    Async Function HandleAsync(ctx As HttpContext) As Task
        Dim req = ctx.Request
        If req.Path.Value <> "/InvoiceChannel-soap/soap02" Then
            ctx.Response.StatusCode = 404
            Return
        End If
        If req.Method <> "POST" Then
            ctx.Response.StatusCode = 405
            Return
        End If
        Dim acc = Authenticate(req.Headers.Authorization.ToString())
        If acc Is Nothing Then
            ' Mono sends its first request without credentials and repeats it after this.
            ctx.Response.StatusCode = 401
            ctx.Response.Headers.WWWAuthenticate = "Basic realm=""InvoiceChannel"""
            System.Console.WriteLine($"{DateTime.Now:HH:mm:ss} 401 {If(req.Headers.Authorization.Count = 0, "(no credentials)", "(wrong credentials)")}")
            Return
        End If

        Dim ms As New MemoryStream()
        Await req.Body.CopyToAsync(ms)
        Dim op = "?", status = 200
        Dim answer As XElement
        Try
            Dim parts As New Dictionary(Of String, Byte())
            Dim envelope = ReadEnvelope(req.ContentType, ms.ToArray(), parts)
            Dim call_ = envelope.Root.Element(NsSoap + "Body")?.Elements().FirstOrDefault()
            op = If(call_?.Name.LocalName, Regex.Match(req.Headers("SOAPAction").ToString(), "/(\w+)Request""?$").Groups(1).Value)
            answer = New XElement(NsWs + (op & "Response"), New XAttribute(XNamespace.Xmlns + "ns2", NsWs.NamespaceName))
            SyncLock Gate
                answer.Add(Dispatch(op, acc, call_, parts).ToList())
            End SyncLock
        Catch f As SoapFault
            status = 500
            answer = Fault(f.Message)
        Catch ex As Exception When TypeOf ex Is System.Xml.XmlException OrElse TypeOf ex Is FormatException
            status = 500
            answer = Fault("Richiesta non valida: " & ex.Message)
        End Try
        System.Console.WriteLine($"{DateTime.Now:HH:mm:ss} {status} {acc.User} {op}{If(status = 200, "", ": " & answer.Element("faultstring").Value)}")
        Await WriteMtomAsync(ctx, status, answer)
    End Function

    Function Authenticate(header As String) As Account
        If header Is Nothing OrElse Not header.StartsWith("Basic ", StringComparison.OrdinalIgnoreCase) Then Return Nothing
        Dim text As String
        Try
            text = Encoding.UTF8.GetString(Convert.FromBase64String(header.Substring(6).Trim()))
        Catch ex As FormatException
            Return Nothing
        End Try
        Dim k = text.IndexOf(":"c)
        If k < 0 Then Return Nothing
        Return Accounts.FirstOrDefault(Function(a) a.User = text.Substring(0, k) AndAlso a.Password = text.Substring(k + 1))
    End Function

    Function Fault(message As String) As XElement
        Return New XElement(NsSoap + "Fault", New XElement("faultcode", "S:Server"), New XElement("faultstring", message))
    End Function

    ''' <summary>
    ''' Returns the SOAP envelope of a request and fills parts with every MIME part by Content-ID.
    ''' A multipart body may start with MIME headers of its own before the first boundary.
    ''' </summary>
    Function ReadEnvelope(contentType As String, body As Byte(), parts As Dictionary(Of String, Byte())) As XDocument
        If contentType Is Nothing OrElse Not contentType.StartsWith("multipart/", StringComparison.OrdinalIgnoreCase) Then Return LoadXml(body)
        Dim blank = Encoding.ASCII.GetBytes(vbCrLf & vbCrLf)
        If Param(contentType, "boundary") Is Nothing Then
            ' Mono leaves the boundary out of the HTTP header and writes it in the body's own headers.
            Dim k = IndexOf(body, blank, 0)
            If k > 0 Then contentType = Regex.Match(Encoding.ASCII.GetString(body, 0, k), "(?im)^content-type:\s*(.*)$").Groups(1).Value.Trim()
        End If
        Dim boundary = Param(contentType, "boundary")
        Dim start = Param(contentType, "start")?.Trim("<"c, ">"c)
        If boundary Is Nothing Then Throw New SoapFault("Content-Type multipart senza boundary")
        Dim delim = Encoding.ASCII.GetBytes(vbCrLf & "--" & boundary)
        Dim data = Encoding.ASCII.GetBytes(vbCrLf).Concat(body).ToArray()
        Dim root As Byte() = Nothing
        Dim pos = IndexOf(data, delim, 0)
        While pos >= 0
            Dim partStart = pos + delim.Length
            If partStart + 1 < data.Length AndAlso data(partStart) = 45 AndAlso data(partStart + 1) = 45 Then Exit While ' "--": last
            Dim nextPos = IndexOf(data, delim, partStart)
            Dim headEnd = IndexOf(data, blank, partStart)
            If nextPos < 0 OrElse headEnd < 0 OrElse headEnd > nextPos Then Exit While
            Dim headers = Encoding.ASCII.GetString(data, partStart, headEnd - partStart)
            Dim content = data.Skip(headEnd + 4).Take(nextPos - headEnd - 4).ToArray()
            Dim id = Regex.Match(headers, "(?im)^content-id:\s*<?([^>\r\n]*)").Groups(1).Value.Trim()
            parts(id) = content
            If root Is Nothing AndAlso (start Is Nothing OrElse start = id) Then root = content
            pos = nextPos
        End While
        If root Is Nothing Then Throw New SoapFault("Messaggio MTOM senza parte radice")
        Return LoadXml(root)
    End Function

    Function Param(header As String, name As String) As String
        Dim m = Regex.Match(header, "(?i)(?:^|;)\s*" & name & "\s*=\s*(?:""([^""]*)""|([^;\s]+))")
        If Not m.Success Then Return Nothing
        Return If(m.Groups(1).Success, m.Groups(1).Value, m.Groups(2).Value)
    End Function

    Function IndexOf(data As Byte(), what As Byte(), from As Integer) As Integer
        For i = from To data.Length - what.Length
            Dim j = 0
            While j < what.Length AndAlso data(i + j) = what(j)
                j += 1
            End While
            If j = what.Length Then Return i
        Next
        Return -1
    End Function

    ''' <summary>The MTOM reply that Mono's reader accepts: one root part holding the envelope.</summary>
    Async Function WriteMtomAsync(ctx As HttpContext, status As Integer, body As XElement) As Task
        Dim envelope As New XElement(NsSoap + "Envelope", New XAttribute(XNamespace.Xmlns + "S", NsSoap.NamespaceName),
                                     New XElement(NsSoap + "Body", body))
        Dim b = "uuid:" & Guid.NewGuid().ToString()
        Dim text = $"--{b}{vbCrLf}Content-Id: <root>{vbCrLf}Content-Type: application/xop+xml;charset=utf-8;type=""text/xml""{vbCrLf}{vbCrLf}" &
                   envelope.ToString(SaveOptions.DisableFormatting) & $"{vbCrLf}--{b}--{vbCrLf}"
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = $"multipart/related; start=""<root>""; type=""application/xop+xml""; boundary=""{b}""; start-info=""text/xml"""
        Await ctx.Response.Body.WriteAsync(Encoding.UTF8.GetBytes(text))
    End Function

    ' ---------------------------------------------------------------- operations

    ''' <summary>Request members are unqualified arg0, arg1, ... under the operation's wrapper.</summary>
    Function Arg(c As XElement, n As Integer) As String
        Return c?.Element("arg" & n)?.Value
    End Function

    Function Dispatch(op As String, acc As Account, c As XElement, parts As Dictionary(Of String, Byte())) As IEnumerable(Of XElement)
        Select Case op
            Case "echoIC"
                Return {}
            Case "getFlussoList"
                CheckProducer(acc, Arg(c, 0))
                Return acc.Flows.Select(Function(f) Ret(Child("aliasFlusso", Attr(f, "aliasFlusso")), Child("aliasSP", acc.Producer),
                    Child("ciclo", Attr(f, "ciclo")), Child("path", Attr(f, "path")), Child("versione", FormatFor(Attr(f, "ciclo")))))
            Case "pushSynchronousRemoteItem"
                Return {Push(acc, c, parts)}
            Case "getListaFatture"
                CheckProducer(acc, Arg(c, 0))
                Dim cycle = Arg(c, 1)
                If cycle <> "CA" AndAlso cycle <> "CP" Then Throw New SoapFault($"Ciclo '{cycle}' non gestito: atteso CA o CP.")
                Dim min As DateTime = DateTime.MinValue, max As DateTime = DateTime.MaxValue
                ' Entries come as arg4 elements holding key and value, or as entry elements inside arg4.
                For Each entry In c.Elements("arg4").DescendantsAndSelf().Where(Function(x) x.Element("key") IsNot Nothing)
                    Select Case V(entry, "key")
                        Case "DataFattura_min" : min = ParseDay(V(entry, "value"))
                        Case "DataFattura_max" : max = ParseDay(V(entry, "value"))
                    End Select
                Next
                Dim found = Invoices.Where(Function(i) i.Producer = acc.Producer AndAlso i.Cycle = cycle AndAlso
                                               i.Data.Date > min AndAlso i.Data.Date <= max).
                                     OrderBy(Function(i) i.Data).ThenBy(Function(i) i.Received)
                Return Page(found, Arg(c, 2), Arg(c, 3)).Select(Function(i) FatturaXml(i, i.Data))
            Case "getListaFattureCP"
                CheckProducer(acc, Arg(c, 0))
                Dim from = ParseDateTime(Arg(c, 1)), until = ParseDateTime(Arg(c, 2))
                Dim found = Invoices.Where(Function(i) i.Producer = acc.Producer AndAlso i.Cycle = "CP" AndAlso
                                               i.Received >= from AndAlso i.Received <= until).OrderBy(Function(i) i.Received)
                Return Page(found, Arg(c, 3), Arg(c, 4)).Select(Function(i) FatturaXml(i, i.Received))
            Case "getStatoByUid"
                Dim i = FindInvoice(acc, Arg(c, 0))
                Dim description As String = Nothing
                If Not States.TryGetValue(i.State, description) Then description = i.State
                Return {Ret(Child("valore", i.State), Child("descrizione", description))}
            Case "getFatturaByUid"
                Dim i = FindInvoice(acc, Arg(c, 0))
                Return {FileXml(File.ReadAllBytes(i.FilePath), i.FileName)}
            Case "getFatturaPDFByUid"
                Dim i = FindInvoice(acc, Arg(c, 0))
                Return {FileXml(Pdf(i), Path.ChangeExtension(i.FileName, ".pdf"))}
            Case "getAllegatiByUid"
                Dim i = FindInvoice(acc, Arg(c, 0))
                Return LoadXml(File.ReadAllBytes(i.FilePath)).Descendants("Allegati").
                    Select(Function(a) FileXml(Convert.FromBase64String(V(a, "Attachment")), V(a, "NomeAttachment"))).ToList()
            Case Else
                Throw New SoapFault($"Operazione non disponibile in questo servizio: {op}")
        End Select
    End Function

    Sub CheckProducer(acc As Account, producer As String)
        If producer <> acc.Producer Then
            Throw New SoapFault($"Soggetto produttore '{producer}' non abilitato per l'utente {acc.User}.")
        End If
    End Sub

    Function FindInvoice(acc As Account, uid As String) As Invoice
        Dim i = Invoices.FirstOrDefault(Function(x) String.Equals(x.Uid, uid, StringComparison.OrdinalIgnoreCase) AndAlso x.Producer = acc.Producer)
        If i Is Nothing Then Throw New SoapFault($"Nessuna fattura con uid '{uid}' per il soggetto produttore {acc.Producer}.")
        Return i
    End Function

    Function FormatFor(ciclo As String) As String
        Return If(ciclo = "attivo_b2b", "FPR12", "FPA12")
    End Function

    Function Page(list As IEnumerable(Of Invoice), start As String, length As String) As IEnumerable(Of Invoice)
        Dim s, n As Integer
        Integer.TryParse(start, s)
        Integer.TryParse(length, n)
        list = list.Skip(Math.Max(0, s))
        Return If(n > 0, list.Take(n), list)
    End Function

    ''' <summary>A day as the client sends it in the list entries: dd/MM/yyyy, maybe with a time.</summary>
    Function ParseDay(value As String) As DateTime
        Dim d As DateTime
        Dim formats = {"dd/MM/yyyy", "d/M/yyyy", "dd/MM/yyyy HH:mm:ss", "d/M/yyyy H:mm:ss", "yyyy-MM-dd"}
        If DateTime.TryParseExact(value, formats, Inv, DateTimeStyles.None, d) Then Return d.Date
        Throw New SoapFault($"Data '{value}' non valida: atteso il formato gg/mm/aaaa.")
    End Function

    ''' <summary>An xs:dateTime, taken at the clock time written, whatever offset it carries.</summary>
    Function ParseDateTime(value As String) As DateTime
        Dim d As DateTimeOffset
        If DateTimeOffset.TryParse(value, Inv, DateTimeStyles.None, d) Then Return d.DateTime
        Throw New SoapFault($"Data e ora '{value}' non valide.")
    End Function

    Function Xs(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd'T'HH:mm:ss", Inv)
    End Function

    Function Sha(bytes As Byte()) As String
        Return Convert.ToHexString(SHA256.HashData(bytes)).ToLowerInvariant()
    End Function

    ''' <summary>An unqualified child element, left out when it has no value.</summary>
    Function Child(name As String, value As String) As XElement
        Return If(String.IsNullOrEmpty(value), Nothing, New XElement(name, value))
    End Function

    Function Ret(ParamArray content As Object()) As XElement
        Return New XElement("return", content)
    End Function

    Function FatturaXml(i As Invoice, d As DateTime) As XElement
        Return Ret(Child("Uid", i.Uid), Child("UidSdI", i.UidSdI), Child("numero", i.Numero), Child("data", Xs(d)), Child("stato", i.State),
                   Child("isB2B", If(i.Formato = "FPR12", "true", "false")))
    End Function

    Function FileXml(bytes As Byte(), name As String) As XElement
        Return Ret(Child("dati", Convert.ToBase64String(bytes)), Child("nomefile", name), Child("hash", Sha(bytes)))
    End Function

    ''' <summary>Byte content given inline as base64 or as an xop:Include pointing at a MIME part.</summary>
    Function Bytes(e As XElement, parts As Dictionary(Of String, Byte())) As Byte()
        If e Is Nothing Then Return Nothing
        Dim include = e.Element(NsXop + "Include")
        If include Is Nothing Then Return Convert.FromBase64String(e.Value.Trim())
        Dim id = Uri.UnescapeDataString(If(Attr(include, "href"), "")).Replace("cid:", "")
        Dim content As Byte() = Nothing
        If Not parts.TryGetValue(id, content) Then Throw New SoapFault($"Parte MIME '{id}' non trovata.")
        Return content
    End Function

    ''' <summary>
    ''' Checks an invoice pushed on a flow and keeps it in state LOAD under a new uid; when a
    ''' check fails it keeps nothing and answers the reasons in validationErrors.
    ''' </summary>
    Function Push(acc As Account, c As XElement, parts As Dictionary(Of String, Byte())) As XElement
        CheckProducer(acc, Arg(c, 0))
        Dim flowAlias = Arg(c, 1)
        Dim f = c.Element("arg2")
        Dim name = Path.GetFileName(V(f, "nomefile"))
        Dim data = Bytes(f?.Element("dati"), parts)
        Dim errors As New List(Of String)
        Dim flow = acc.Flows.FirstOrDefault(Function(x) Attr(x, "aliasFlusso") = flowAlias)
        If flow Is Nothing Then errors.Add($"Il flusso '{flowAlias}' non esiste o non appartiene al soggetto produttore {acc.Producer}.")
        If name = "" Then errors.Add("Nome del file mancante.")
        Dim hash = ""
        Dim i As New Invoice With {.Producer = acc.Producer, .Cycle = "CA", .FileName = name, .State = "LOAD", .Received = DateTime.Now}
        If data Is Nothing OrElse data.Length = 0 Then
            errors.Add("Il file della fattura è vuoto o mancante.")
        Else
            hash = Sha(data)
            If V(f, "hash") <> hash Then errors.Add($"L'hash dichiarato '{V(f, "hash")}' non corrisponde all'SHA-256 del file ({hash}).")
            Dim doc As XDocument = Nothing
            Try
                doc = LoadXml(data)
            Catch ex As System.Xml.XmlException
                errors.Add("Il file non è un XML ben formato: " & ex.Message)
            End Try
            If doc IsNot Nothing AndAlso doc.Root.Name <> NsFpa + "FatturaElettronica" Then
                errors.Add($"Il file non è una FatturaPA: atteso l'elemento radice FatturaElettronica nel namespace {NsFpa.NamespaceName}.")
            ElseIf doc IsNot Nothing Then
                ReadFields(i, doc)
                Dim wanted = FormatFor(Attr(flow, "ciclo"))
                If flow IsNot Nothing AndAlso i.Formato <> wanted Then
                    errors.Add($"FormatoTrasmissione '{i.Formato}' non ammesso sul flusso {flowAlias} ({Attr(flow, "ciclo")}): atteso {wanted}.")
                End If
                If i.Numero = "" Then errors.Add("Numero della fattura mancante (DatiGeneraliDocumento/Numero).")
                If i.Data = DateTime.MinValue Then errors.Add("Data della fattura mancante o non valida (DatiGeneraliDocumento/Data).")
            End If
        End If
        If errors.Count > 0 Then
            Return Ret(Child("timestamp", Xs(i.Received)), errors.Select(Function(m) New XElement("validationErrors", m)))
        End If
        i.Uid = Guid.NewGuid().ToString().ToUpperInvariant()
        i.FilePath = Path.Combine(StoreDir, i.Uid & ".xml")
        File.WriteAllBytes(i.FilePath, data)
        Invoices.Add(i)
        Return Ret(Child("uid", i.Uid), Child("hash", hash), Child("timestamp", Xs(i.Received)))
    End Function

    ' ---------------------------------------------------------------- PDF

    ''' <summary>A PDF of the invoice's main fields, made by wkhtmltopdf from a plain HTML page.</summary>
    Function Pdf(i As Invoice) As Byte()
        Dim baseName = Path.Combine(StoreDir, "pdf-" & Guid.NewGuid().ToString("N"))
        File.WriteAllText(baseName & ".html", InvoiceHtml(i, LoadXml(File.ReadAllBytes(i.FilePath))), Encoding.UTF8)
        Dim psi As New ProcessStartInfo("wkhtmltopdf") With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True}
        For Each a In {"--quiet", "--encoding", "utf-8", baseName & ".html", baseName & ".pdf"}
            psi.ArgumentList.Add(a)
        Next
        psi.Environment("QT_QPA_PLATFORM") = "offscreen" ' no display needed
        Try
            Using p = Process.Start(psi)
                Dim err = p.StandardError.ReadToEndAsync()
                p.StandardOutput.ReadToEnd()
                If Not p.WaitForExit(60000) Then
                    p.Kill()
                    Throw New SoapFault("Generazione del PDF scaduta.")
                End If
                If Not File.Exists(baseName & ".pdf") Then Throw New SoapFault("Generazione del PDF non riuscita: " & err.Result)
            End Using
            Return File.ReadAllBytes(baseName & ".pdf")
        Finally
            File.Delete(baseName & ".html")
            File.Delete(baseName & ".pdf")
        End Try
    End Function

    Function H(s As String) As String
        Return WebUtility.HtmlEncode(s)
    End Function

    Function PartyHtml(title As String, p As XElement) As String
        Dim da = p?.Element("DatiAnagrafici"), s = p?.Element("Sede")
        Dim name = V(da, "Anagrafica", "Denominazione")
        If name = "" Then name = (V(da, "Anagrafica", "Nome") & " " & V(da, "Anagrafica", "Cognome")).Trim()
        Return $"<td><h3>{H(title)}</h3><b>{H(name)}</b><br>P.IVA {H(V(da, "IdFiscaleIVA", "IdPaese") & V(da, "IdFiscaleIVA", "IdCodice"))}" &
               $" &ndash; C.F. {H(V(da, "CodiceFiscale"))}<br>{H(V(s, "Indirizzo"))}<br>{H(V(s, "CAP"))} {H(V(s, "Comune"))}" &
               $" ({H(V(s, "Provincia"))}) {H(V(s, "Nazione"))}</td>"
    End Function

    Function Row(cells As IEnumerable(Of String), Optional tag As String = "td") As String
        Return "<tr>" & String.Concat(cells.Select(Function(x) $"<{tag}>{H(x)}</{tag}>")) & "</tr>"
    End Function

    Function InvoiceHtml(i As Invoice, doc As XDocument) As String
        Dim header = doc.Root.Element("FatturaElettronicaHeader")
        Dim body = doc.Root.Element("FatturaElettronicaBody")
        Dim dgd = body?.Element("DatiGenerali")?.Element("DatiGeneraliDocumento")
        Dim sb As New StringBuilder()
        sb.Append("<!DOCTYPE html><html><head><meta charset=""utf-8""><style>body{font-family:sans-serif;font-size:12px}" &
                  "table{border-collapse:collapse;width:100%;margin-bottom:12px}td,th{border:1px solid #999;padding:4px;vertical-align:top}" &
                  "th{background:#eee;text-align:left}.n{text-align:right}</style></head><body>")
        sb.Append($"<h2>{H(V(dgd, "TipoDocumento"))} n. {H(V(dgd, "Numero"))} del {H(V(dgd, "Data"))}</h2>")
        sb.Append($"<p>Formato {H(V(header, "DatiTrasmissione", "FormatoTrasmissione"))} &ndash; divisa {H(V(dgd, "Divisa"))}" &
                  $" &ndash; stato {H(i.State)} &ndash; uid {H(i.Uid)}</p>")
        sb.Append("<table><tr>" & PartyHtml("Cedente/Prestatore", header?.Element("CedentePrestatore")) &
                  PartyHtml("Cessionario/Committente", header?.Element("CessionarioCommittente")) & "</tr></table>")
        sb.Append("<table>" & Row({"N.", "Descrizione", "Quantità", "Prezzo unitario", "Prezzo totale", "IVA %"}, "th"))
        For Each l In body.Descendants("DettaglioLinee")
            sb.Append(Row({V(l, "NumeroLinea"), V(l, "Descrizione"), V(l, "Quantita"), V(l, "PrezzoUnitario"), V(l, "PrezzoTotale"),
                           V(l, "AliquotaIVA") & If(V(l, "Natura") = "", "", " " & V(l, "Natura"))}))
        Next
        sb.Append("</table><table>" & Row({"Aliquota IVA", "Natura", "Imponibile", "Imposta", "Esigibilità"}, "th"))
        For Each r In body.Descendants("DatiRiepilogo")
            sb.Append(Row({V(r, "AliquotaIVA"), V(r, "Natura"), V(r, "ImponibileImporto"), V(r, "Imposta"), V(r, "EsigibilitaIVA")}))
        Next
        sb.Append("</table><table>")
        If dgd?.Element("DatiCassaPrevidenziale") IsNot Nothing Then
            sb.Append(Row({"Cassa previdenziale " & V(dgd, "DatiCassaPrevidenziale", "AlCassa") & "%", V(dgd, "DatiCassaPrevidenziale", "ImportoContributoCassa")}))
        End If
        If dgd?.Element("DatiRitenuta") IsNot Nothing Then
            sb.Append(Row({"Ritenuta " & V(dgd, "DatiRitenuta", "AliquotaRitenuta") & "%", V(dgd, "DatiRitenuta", "ImportoRitenuta")}))
        End If
        If dgd?.Element("DatiBollo") IsNot Nothing Then sb.Append(Row({"Bollo", V(dgd, "DatiBollo", "ImportoBollo")}))
        sb.Append(Row({"Totale documento", V(dgd, "ImportoTotaleDocumento")}, "th") & "</table>")
        For Each a In body.Descendants("Allegati")
            sb.Append($"<p>Allegato: {H(V(a, "NomeAttachment"))} ({H(V(a, "FormatoAttachment"))})</p>")
        Next
        sb.Append("</body></html>")
        Return sb.ToString()
    End Function
End Module

' Stand-in for the weather web service that WeatherSoapClient calls, which cannot be reached from
' here. It answers the service's three SOAP 1.1 operations on 127.0.0.1, at the port given on its
' command line, from weather.xml beside it.
Imports System.Net
Imports System.Xml
Imports System.Xml.Linq

Module Program
    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Ws As XNamespace = "http://ws.cdyne.com/WeatherWS/"

    Sub Main(ByVal args As String())
        Dim port As String = If(args.Length > 0, args(0), "8731")
        Dim data As XElement = XElement.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "weather.xml"))
        Dim listener As New HttpListener()
        listener.Prefixes.Add($"http://127.0.0.1:{port}/")
        listener.Start()
        Console.WriteLine($"Weather service stand-in listening on http://127.0.0.1:{port}/")
        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Dim request As XDocument = XDocument.Load(context.Request.InputStream)
            Dim answer As XElement = Reply(data, context.Request.Headers("SOAPAction").Trim(""""c), request)
            Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", answer))
            Dim body As Byte() = Text.Encoding.UTF8.GetBytes(envelope.ToString())
            context.Response.ContentType = "text/xml; charset=utf-8"
            If answer.Name = Soap + "Fault" Then context.Response.StatusCode = 500
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        End While
    End Sub

    Private Function Reply(ByVal data As XElement, ByVal action As String, ByVal request As XDocument) As XElement
        Dim descriptions As IEnumerable(Of XElement) = data.Element("Descriptions").Elements("Description")
        Dim describe = Function(id As String) descriptions.Single(Function(d) d.@WeatherID = id).Value
        Dim zip As String = request.Descendants(Ws + "ZIP").Select(Function(z) z.Value).FirstOrDefault()
        Dim city As XElement = data.Elements("City").FirstOrDefault(Function(c) c.@ZIP = zip)
        Dim operation As String = action.Substring(action.LastIndexOf("/"c) + 1)
        Select Case operation
            Case "GetWeatherInformation"
                Return Result(operation, descriptions.Select(Function(d) Element("WeatherDescription",
                    Element("WeatherID", d.@WeatherID), Element("Description", d.Value), Element("PictureURL", d.@PictureURL))))
            Case "GetCityWeatherByZIP", "GetCityForecastByZIP"
                If city Is Nothing Then
                    Return Result(operation, Element("Success", "false"), Element("ResponseText", "City could not be found"))
                End If
                Dim found = {Element("Success", "true"), Element("ResponseText", "City Found"), Element("State", city.@State),
                    Element("City", city.@City), Element("WeatherStationCity", city.@WeatherStationCity)}
                If operation = "GetCityForecastByZIP" Then
                    Return Result(operation, found, Element("ForecastResult", city.Elements("Forecast").Select(Function(f, day) Element("Forecast",
                        Element("Date", XmlConvert.ToString(Date.Today.AddDays(day), XmlDateTimeSerializationMode.Unspecified)),
                        Element("WeatherID", f.@WeatherID), Element("Desciption", describe(f.@WeatherID)),
                        Element("Temperatures", Element("MorningLow", f.@MorningLow), Element("DaytimeHigh", f.@DaytimeHigh)),
                        Element("ProbabilityOfPrecipiation", Element("Nighttime", f.@Nighttime), Element("Daytime", f.@Daytime))))))
                End If
                Dim current As XElement = city.Element("Current")
                Return Result(operation, found, Element("WeatherID", current.@WeatherID), Element("Description", describe(current.@WeatherID)),
                    {"Temperature", "RelativeHumidity", "Wind", "Pressure", "Visibility", "WindChill", "Remarks"}.Select(Function(n) Element(n, current.Attribute(n).Value)))
            Case Else
                Return New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", $"Unknown SOAPAction {action}"))
        End Select
    End Function

    Private Function Result(ByVal operation As String, ByVal ParamArray content As Object()) As XElement
        Return Element(operation & "Response", Element(operation & "Result", content))
    End Function

    ' An element in the service's namespace.
    Private Function Element(ByVal name As String, ByVal ParamArray content As Object()) As XElement
        Return New XElement(Ws + name, content)
    End Function
End Module

Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.ServiceModel
Imports System.Xml.Linq
Imports IBBv3.WeatherServices

' Starts the weather service stand-in on a free 127.0.0.1 port for the tests, and stops it after.
Public Class WeatherServiceHost
    Implements IDisposable

    Public ReadOnly Address As String
    Private ReadOnly service As Process

    Public Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Address = $"http://127.0.0.1:{port}/WeatherWS/Weather.asmx"
        service = Process.Start(New ProcessStartInfo("mono", $"WeatherService.exe {port}") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
        service.StandardOutput.ReadLine()
    End Sub

    ''' <summary>
    ''' Each call builds a new client on a plain BasicHttpBinding aimed at Address, so the tests
    ''' never use the endpoint from a config file.
    ''' </summary>
    Public Function Client() As WeatherSoapClient
        Return New WeatherSoapClient(New BasicHttpBinding(), New EndpointAddress(Address))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        service.Kill()
        service.Dispose()
    End Sub
End Class

Public Class WeatherServiceTests
    Implements IClassFixture(Of WeatherServiceHost)

    Private ReadOnly host As WeatherServiceHost

    Public Sub New(ByVal host As WeatherServiceHost)
        Me.host = host
    End Sub

    <Fact>
    Public Sub DescriptionsAreTheDataFilesTable()
        Dim table = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "weather.xml")).Element("Descriptions").Elements()
        Dim descriptions As WeatherDescription() = host.Client().GetWeatherInformation()
        ' Assert.Equal on two sequences compares them element by element, so the order of the
        ' descriptions matters as well as their values. WeatherID is read as a Short to match the
        ' client's type.
        Assert.Equal(table.Select(Function(d) (CShort(d.@WeatherID), d.Value, d.@PictureURL)),
                     descriptions.Select(Function(d) (d.WeatherID, d.Description, d.PictureURL)))
    End Sub

    <Fact>
    Public Sub CurrentWeatherForAKnownZip()
        ' The expected values come from the 60601 entry in weather.xml.
        Dim current As WeatherReturn = host.Client().GetCityWeatherByZIP("60601")
        Assert.True(current.Success)
        Assert.Equal(("Chicago", "IL", "Chicago Midway"), (current.City, current.State, current.WeatherStationCity))
        Assert.Equal((6S, "Snow", "27", "Blowing snow"), (current.WeatherID, current.Description, current.Temperature, current.Remarks))
    End Sub

    <Fact>
    Public Sub ForecastForAKnownZipRunsFromToday()
        Dim forecast As ForecastReturn = host.Client().GetCityForecastByZIP("10001")
        Assert.True(forecast.Success)
        Assert.Equal("New York", forecast.City)
        Assert.Equal({Date.Today, Date.Today.AddDays(1), Date.Today.AddDays(2)}, forecast.ForecastResult.Select(Function(d) d.Date))
        Assert.Equal({"Partly Cloudy", "Rain", "Snow"}, forecast.ForecastResult.Select(Function(d) d.Desciption))
        ' Index 1 is the second forecast day, the one described as Rain.
        Assert.Equal(("36", "47"), (forecast.ForecastResult(1).Temperatures.MorningLow, forecast.ForecastResult(1).Temperatures.DaytimeHigh))
        Assert.Equal(("60", "80"), (forecast.ForecastResult(1).ProbabilityOfPrecipiation.Nighttime, forecast.ForecastResult(1).ProbabilityOfPrecipiation.Daytime))
    End Sub

    <Fact>
    Public Sub UnknownZipIsNotFound()
        Dim current As WeatherReturn = host.Client().GetCityWeatherByZIP("99999")
        Dim forecast As ForecastReturn = host.Client().GetCityForecastByZIP("99999")
        Assert.False(current.Success)
        Assert.Equal("City could not be found", current.ResponseText)
        Assert.False(forecast.Success)
        Assert.Equal("City could not be found", forecast.ResponseText)
        Assert.Null(forecast.ForecastResult)
    End Sub

    <Fact>
    Public Sub ExamplePrintsTheWeatherFromItsConfiguredEndpoint()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' The example runs from a copy in its own folder, together with its config and the client
        ' library, so that its config can be edited without touching the build output.
        For Each file In {"WeatherExample.exe", "WeatherExample.exe.config", "IBBv3WeatherServices.dll"}
            IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file), Path.Combine(folder, file))
        Next
        Dim config As String = Path.Combine(folder, "WeatherExample.exe.config")
        IO.File.WriteAllText(config, IO.File.ReadAllText(config).Replace("http://127.0.0.1:8731/WeatherWS/Weather.asmx", host.Address))

        Dim known As String() = RunExample(folder, "94103")
        Assert.Equal("San Francisco, CA (San Francisco Intl): Sunny, 58 F, humidity 70%, wind W8, pressure 30.05S", known(0))
        ' The current-weather line contains " F, humidity", not " F, precipitation", so only
        ' forecast lines are counted. Four is the number of forecast days that weather.xml gives
        ' 94103.
        Assert.Equal(4, known.Count(Function(line) line.Contains(" F, precipitation ")))
        Assert.Equal("6 weather descriptions", known.Last())
        ' On an unknown ZIP, the example prints ResponseText and returns before any forecast, so
        ' exactly one line comes out.
        Assert.Equal({"City could not be found"}, RunExample(folder, "00000"))
        Directory.Delete(folder, True)
    End Sub

    Private Shared Function RunExample(ByVal folder As String, ByVal zip As String) As String()
        Using example As Process = Process.Start(New ProcessStartInfo("mono", $"WeatherExample.exe {zip}") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = folder})
            ' The whole output is read before waiting for exit, so the child cannot block on a
            ' full output pipe while the test waits for it.
            Dim output As String = example.StandardOutput.ReadToEnd()
            example.WaitForExit()
            ' Dropping empty entries removes the empty piece left after the final newline.
            Return output.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function
End Class

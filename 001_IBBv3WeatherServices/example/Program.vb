Imports IBBv3.WeatherServices

' Prints the current weather and the forecast for the ZIP given on the command line, and how many
' weather descriptions the service knows.
Module Program
    Sub Main(ByVal args As String())
        Dim zip As String = args(0)
        Dim client As New WeatherSoapClient()
        Dim current As WeatherReturn = client.GetCityWeatherByZIP(zip)
        If Not current.Success Then
            Console.WriteLine(current.ResponseText)
            Return
        End If
        Console.WriteLine($"{current.City}, {current.State} ({current.WeatherStationCity}): {current.Description}, {current.Temperature} F, " &
                          $"humidity {current.RelativeHumidity}%, wind {current.Wind}, pressure {current.Pressure}")
        For Each day As Forecast In client.GetCityForecastByZIP(zip).ForecastResult
            Console.WriteLine($"{day.Date:ddd yyyy-MM-dd}: {day.Desciption}, {day.Temperatures.MorningLow} to {day.Temperatures.DaytimeHigh} F, " &
                              $"precipitation {day.ProbabilityOfPrecipiation.Nighttime}% night, {day.ProbabilityOfPrecipiation.Daytime}% day")
        Next
        Console.WriteLine($"{client.GetWeatherInformation().Length} weather descriptions")
    End Sub
End Module

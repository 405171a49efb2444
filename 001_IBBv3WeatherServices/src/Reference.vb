' Defines a SOAP client for a weather web service, the XML-serialized types it exchanges, and the
' assembly's settings object. Callers create WeatherSoapClient, which inherits ClientBase over the
' WeatherSoap contract. It forwards each call to a channel built from an endpoint configuration or
' from an explicit binding and address. Replies are read by XmlSerializer into WeatherReturn, into
' ForecastReturn (whose Forecast items hold nested temp and POP objects), or into the
' WeatherDescription array inside GetWeatherInformationResponse. Each data class raises
' PropertyChanged from every setter, and settings are reached through My.Settings, which returns
' one shared instance and, in Windows Forms builds, can save it at shutdown.
Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        Inherits Global.Microsoft.VisualBasic.ApplicationServices.ApplicationBase
    End Class
End Namespace

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0"+ _ 
        ".0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        ''' <summary>
        ''' One instance shared by the whole process; Synchronized wraps it so setting reads and
        ''' writes from several threads are serialized.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Becomes True once the Shutdown handler is attached; it is checked both before and inside the
    ''' lock, so the handler is added at most once however many threads read Default.
    ''' </summary>
    Private Shared addedHandler As Boolean

    ''' <summary>
    ''' Lock object used only to guard the attach-once step in Default.
    ''' </summary>
    Private Shared addedHandlerLockObject As New Object

    ''' <summary>
    ''' Shutdown handler attached by Default; it saves only when the application's save-on-exit
    ''' option is on, and otherwise does nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        ' The option is read at shutdown time, not when the handler is attached, so changing it
        ' while the program runs still takes effect.
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        ''' <summary>
        ''' Returns the same instance on every read; in a Windows Forms build the first read also
        ''' hooks AutoSaveSettings to application shutdown, so no save happens at exit unless
        ''' Default has been read at least once.
        ''' </summary>
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               ' The cheap unlocked test skips the lock on later reads; the re-test inside the
               ' lock stops two threads that both passed it from adding the handler twice, which
               ' would save twice at shutdown.
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                ' Reached on every read whether or not the hookup ran, so callers always get the
                ' same shared object.
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming this module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        ''' <summary>
        ''' Forwards to MySettings.Default, so the first read of My.Settings also performs the
        ''' one-time shutdown hookup.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.IBBv3.WeatherServices.My.MySettings
            Get
                Return Global.IBBv3.WeatherServices.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace


''' <summary>
''' One entry of the service's weather-type list: an ID, its text and a picture address. XmlType
''' ties the type to the service's XML namespace used by XmlSerializer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.cdyne.com/WeatherWS/")>  _
Public Class WeatherDescription
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields hold values exactly as deserialized; no range or format checks happen
    ''' anywhere in this class.
    ''' </summary>
    Private weatherIDField As Short
    
    Private descriptionField As String
    
    Private pictureURLField As String
    
    ''' <summary>
    ''' Order fixes the element position that XmlSerializer writes and expects on read; once one
    ''' member has an Order, every serialized member of the class needs one, and the values must
    ''' follow the service's element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property WeatherID() As Short
        Get
            Return Me.weatherIDField
        End Get
        Set
            Me.weatherIDField = value
            ' Raised after the store on every set, even when the new value equals the old one, so
            ' listeners see one notification per assignment, including each assignment made during
            ' deserialization.
            Me.RaisePropertyChanged("WeatherID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property PictureURL() As String
        Get
            Return Me.pictureURLField
        End Get
        Set
            Me.pictureURLField = value
            Me.RaisePropertyChanged("PictureURL")
        End Set
    End Property
    
    ''' <summary>
    ''' Implementing INotifyPropertyChanged lets UI bindings observe the object without extra
    ''' wiring.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can raise the event for its own properties; RaiseEvent does
    ''' nothing when no handler is attached, so setters work with no listeners.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Current-conditions reply for one ZIP. Success and ResponseText carry the service's status;
''' measurements are kept as text, so any numeric use needs parsing by the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.cdyne.com/WeatherWS/")>  _
Public Class WeatherReturn
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Deserialized from the reply like every other field; read it together with ResponseText
    ''' before using the location and measurement fields.
    ''' </summary>
    Private successField As Boolean
    
    Private responseTextField As String
    
    Private stateField As String
    
    Private cityField As String
    
    Private weatherStationCityField As String
    
    ''' <summary>
    ''' Short here, as in WeatherDescription and Forecast, so a value outside the Short range in the
    ''' reply fails deserialization.
    ''' </summary>
    Private weatherIDField As Short
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Temperature and the measurement fields after it are strings, so units and formatting pass
    ''' through from the service unchanged.
    ''' </summary>
    Private temperatureField As String
    
    Private relativeHumidityField As String
    
    Private windField As String
    
    Private pressureField As String
    
    Private visibilityField As String
    
    Private windChillField As String
    
    Private remarksField As String
    
    ''' <summary>
    ''' Orders 0 through 13 follow declaration order; a new property must be given an Order that
    ''' still matches the service's element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("Success")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ResponseText() As String
        Get
            Return Me.responseTextField
        End Get
        Set
            Me.responseTextField = value
            Me.RaisePropertyChanged("ResponseText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
            Me.RaisePropertyChanged("State")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
            Me.RaisePropertyChanged("City")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property WeatherStationCity() As String
        Get
            Return Me.weatherStationCityField
        End Get
        Set
            Me.weatherStationCityField = value
            Me.RaisePropertyChanged("WeatherStationCity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property WeatherID() As Short
        Get
            Return Me.weatherIDField
        End Get
        Set
            Me.weatherIDField = value
            Me.RaisePropertyChanged("WeatherID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property Temperature() As String
        Get
            Return Me.temperatureField
        End Get
        Set
            Me.temperatureField = value
            Me.RaisePropertyChanged("Temperature")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property RelativeHumidity() As String
        Get
            Return Me.relativeHumidityField
        End Get
        Set
            Me.relativeHumidityField = value
            Me.RaisePropertyChanged("RelativeHumidity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property Wind() As String
        Get
            Return Me.windField
        End Get
        Set
            Me.windField = value
            Me.RaisePropertyChanged("Wind")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property Pressure() As String
        Get
            Return Me.pressureField
        End Get
        Set
            Me.pressureField = value
            Me.RaisePropertyChanged("Pressure")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property Visibility() As String
        Get
            Return Me.visibilityField
        End Get
        Set
            Me.visibilityField = value
            Me.RaisePropertyChanged("Visibility")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property WindChill() As String
        Get
            Return Me.windChillField
        End Get
        Set
            Me.windChillField = value
            Me.RaisePropertyChanged("WindChill")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property Remarks() As String
        Get
            Return Me.remarksField
        End Get
        Set
            Me.remarksField = value
            Me.RaisePropertyChanged("Remarks")
        End Set
    End Property
    
    ''' <summary>
    ''' Same event pattern as WeatherDescription; each setter in this class names its own property
    ''' when raising it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Night and day pair of strings; used as Forecast.ProbabilityOfPrecipiation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.cdyne.com/WeatherWS/")>  _
Public Class POP
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nighttimeField As String
    
    Private daytimeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nighttime() As String
        Get
            Return Me.nighttimeField
        End Get
        Set
            Me.nighttimeField = value
            Me.RaisePropertyChanged("Nighttime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Daytime() As String
        Get
            Return Me.daytimeField
        End Get
        Set
            Me.daytimeField = value
            Me.RaisePropertyChanged("Daytime")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Low and high values for one forecast day, kept as strings and used as Forecast.Temperatures;
''' since XmlType gives no type name, the class name is the XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.cdyne.com/WeatherWS/")>  _
Public Class temp
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private morningLowField As String
    
    Private daytimeHighField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property MorningLow() As String
        Get
            Return Me.morningLowField
        End Get
        Set
            Me.morningLowField = value
            Me.RaisePropertyChanged("MorningLow")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property DaytimeHigh() As String
        Get
            Return Me.daytimeHighField
        End Get
        Set
            Me.daytimeHighField = value
            Me.RaisePropertyChanged("DaytimeHigh")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One day of a forecast. Element names default to property names, so the XML must use the
''' spellings Desciption and ProbabilityOfPrecipiation; renaming either property without an explicit
''' element name would leave that value Nothing after deserialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.cdyne.com/WeatherWS/")>  _
Public Class Forecast
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Date is a value type, so a missing element leaves it at its default value rather than
    ''' Nothing.
    ''' </summary>
    Private dateField As Date
    
    Private weatherIDField As Short
    
    Private desciptionField As String
    
    ''' <summary>
    ''' Nested objects stay Nothing until the reply supplies them; check before reading MorningLow,
    ''' DaytimeHigh, Nighttime or Daytime.
    ''' </summary>
    Private temperaturesField As temp
    
    Private probabilityOfPrecipiationField As POP
    
    ''' <summary>
    ''' Date is bracketed because it is a keyword; the XML element name is still Date.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property [Date]() As Date
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = value
            Me.RaisePropertyChanged("Date")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property WeatherID() As Short
        Get
            Return Me.weatherIDField
        End Get
        Set
            Me.weatherIDField = value
            Me.RaisePropertyChanged("WeatherID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Desciption() As String
        Get
            Return Me.desciptionField
        End Get
        Set
            Me.desciptionField = value
            ' The notification name matches the property's own spelling, so bindings must use
            ' Desciption as well.
            Me.RaisePropertyChanged("Desciption")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Temperatures() As temp
        Get
            Return Me.temperaturesField
        End Get
        Set
            Me.temperaturesField = value
            Me.RaisePropertyChanged("Temperatures")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ProbabilityOfPrecipiation() As POP
        Get
            Return Me.probabilityOfPrecipiationField
        End Get
        Set
            Me.probabilityOfPrecipiationField = value
            Me.RaisePropertyChanged("ProbabilityOfPrecipiation")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Forecast reply for one ZIP: the same status and location fields as WeatherReturn, followed by
''' the daily Forecast entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.cdyne.com/WeatherWS/")>  _
Public Class ForecastReturn
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private successField As Boolean
    
    Private responseTextField As String
    
    Private stateField As String
    
    Private cityField As String
    
    Private weatherStationCityField As String
    
    ''' <summary>
    ''' Plain array whose length is the number of entries the service sent; it is Nothing when the
    ''' reply has no ForecastResult element.
    ''' </summary>
    Private forecastResultField() As Forecast
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("Success")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ResponseText() As String
        Get
            Return Me.responseTextField
        End Get
        Set
            Me.responseTextField = value
            Me.RaisePropertyChanged("ResponseText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
            Me.RaisePropertyChanged("State")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
            Me.RaisePropertyChanged("City")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property WeatherStationCity() As String
        Get
            Return Me.weatherStationCityField
        End Get
        Set
            Me.weatherStationCityField = value
            Me.RaisePropertyChanged("WeatherStationCity")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray wraps the items in one ForecastResult element, each item named after its type,
    ''' Forecast, by default; Order 5 keeps it after the location fields.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
    Public Property ForecastResult() As Forecast()
        Get
            Return Me.forecastResultField
        End Get
        Set
            Me.forecastResultField = value
            Me.RaisePropertyChanged("ForecastResult")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the list call; wrapped with no body members, the request body is just an
''' empty GetWeatherInformation element, so this class carries no data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetWeatherInformation", WrapperNamespace:="http://ws.cdyne.com/WeatherWS/", IsWrapped:=true)>  _
Public Class GetWeatherInformationRequest
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Wrapped reply whose single body member holds the weather-type list inside a
''' GetWeatherInformationResponse element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetWeatherInformationResponse", WrapperNamespace:="http://ws.cdyne.com/WeatherWS/", IsWrapped:=true)>  _
Public Class GetWeatherInformationResponse
    
    ''' <summary>
    ''' Public field rather than property, so no change notification; IsNullable false on the items
    ''' means Nothing entries are left out when written instead of being sent as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.cdyne.com/WeatherWS/", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public GetWeatherInformationResult() As WeatherDescription
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference, so later changes to that array are visible through this
    ''' field.
    ''' </summary>
    Public Sub New(ByVal GetWeatherInformationResult() As WeatherDescription)
        MyBase.New
        Me.GetWeatherInformationResult = GetWeatherInformationResult
    End Sub
End Class

''' <summary>
''' Proxy for the WeatherSoap contract; each operation forwards to ClientBase's Channel. ClientBase
''' is a communication object, so close or abort an instance when finished with it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class WeatherSoapClient
    Inherits System.ServiceModel.ClientBase(Of IBBv3.WeatherServices.WeatherSoap)
    Implements IBBv3.WeatherServices.WeatherSoap
    
    ''' <summary>
    ''' Uses the endpoint configured for the WeatherServices.WeatherSoap contract; ClientBase throws
    ''' if no such entry exists or if several do.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects one named endpoint entry, for when several are configured for the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named entry's binding but replaces its address with the given one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client from an explicit binding and address without reading configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface form taking the message contract; EditorBrowsable Advanced hides it from editor
    ''' completion lists in favour of the parameterless overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetWeatherInformation(ByVal request As IBBv3.WeatherServices.GetWeatherInformationRequest) As IBBv3.WeatherServices.GetWeatherInformationResponse Implements IBBv3.WeatherServices.WeatherSoap.GetWeatherInformation
        Return MyBase.Channel.GetWeatherInformation(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload: sends an empty request and unwraps the array from the reply.
    ''' </summary>
    Public Function GetWeatherInformation() As IBBv3.WeatherServices.WeatherDescription()
        Dim inValue As IBBv3.WeatherServices.GetWeatherInformationRequest = New IBBv3.WeatherServices.GetWeatherInformationRequest()
        ' The cast routes the call through the interface member above, which is the one that
        ' reaches the channel.
        Dim retVal As IBBv3.WeatherServices.GetWeatherInformationResponse = CType(Me,IBBv3.WeatherServices.WeatherSoap).GetWeatherInformation(inValue)
        ' Nothing if the reply has no result element, so check before iterating.
        Return retVal.GetWeatherInformationResult
    End Function
    
    ''' <summary>
    ''' ZIP is passed on unchanged with no check on this side; transport errors and faults reach the
    ''' caller as exceptions from the channel call.
    ''' </summary>
    Public Function GetCityForecastByZIP(ByVal ZIP As String) As IBBv3.WeatherServices.ForecastReturn Implements IBBv3.WeatherServices.WeatherSoap.GetCityForecastByZIP
        Return MyBase.Channel.GetCityForecastByZIP(ZIP)
    End Function
    
    ''' <summary>
    ''' Same forwarding as the forecast call, returning the current-conditions reply.
    ''' </summary>
    Public Function GetCityWeatherByZIP(ByVal ZIP As String) As IBBv3.WeatherServices.WeatherReturn Implements IBBv3.WeatherServices.WeatherSoap.GetCityWeatherByZIP
        Return MyBase.Channel.GetCityWeatherByZIP(ZIP)
    End Function
End Class


''' <summary>
''' Service contract; endpoint entries in configuration must name WeatherServices.WeatherSoap as
''' their contract, or the constructors that read configuration cannot find them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://ws.cdyne.com/WeatherWS/", ConfigurationName:="WeatherServices.WeatherSoap")>  _
Public Interface WeatherSoap
    
    ''' <summary>
    ''' Action sets the SOAP action sent with the request, and ReplyAction "*" accepts a reply with
    ''' any action; XmlSerializerFormat makes WCF use XmlSerializer, which is why the data classes
    ''' rely on Xml attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://ws.cdyne.com/WeatherWS/GetWeatherInformation", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetWeatherInformation(ByVal request As IBBv3.WeatherServices.GetWeatherInformationRequest) As IBBv3.WeatherServices.GetWeatherInformationResponse
    
    ''' <summary>
    ''' Takes the ZIP as a bare string parameter and returns the whole forecast reply, status fields
    ''' included.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://ws.cdyne.com/WeatherWS/GetCityForecastByZIP", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCityForecastByZIP(ByVal ZIP As String) As IBBv3.WeatherServices.ForecastReturn
    
    ''' <summary>
    ''' Same shape as the forecast operation, but the reply maps onto WeatherReturn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://ws.cdyne.com/WeatherWS/GetCityWeatherByZIP", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCityWeatherByZIP(ByVal ZIP As String) As IBBv3.WeatherServices.WeatherReturn
End Interface

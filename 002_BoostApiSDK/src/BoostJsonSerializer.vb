Imports Newtonsoft.Json
Imports Newtonsoft.Json.Serialization

''' <summary>
''' Every GetJsonSerializerSetting call builds new settings, so a caller may change the returned
''' object without affecting others.
''' </summary>
Public Class BoostJsonSerializer

    ''' <summary>
    ''' Current Boost Json setting which apply to 
    ''' 1. Ignore given null value
    ''' 2. Always replace existing object values on deserialize (new objects are created)
    ''' 3. Ignore missing value
    ''' 4. Ignore loop that object is self reference.
    ''' 5. Implement custom contract resolver (Ordered contract)
    ''' </summary>
    Function GetJsonSerializerSetting() As JsonSerializerSettings

        Dim _JsonSetting As New JsonSerializerSettings

        _JsonSetting.NullValueHandling = NullValueHandling.Ignore
        _JsonSetting.ObjectCreationHandling = ObjectCreationHandling.Replace
        _JsonSetting.MissingMemberHandling = MissingMemberHandling.Ignore
        _JsonSetting.ReferenceLoopHandling = ReferenceLoopHandling.Ignore
        ' Member order in written JSON follows this resolver, not declaration order.
        _JsonSetting.ContractResolver = New OrderedContractResolver

        Return _JsonSetting
    End Function

#Region "Factory Singleton"

    Public Sub New()

    End Sub

    Private Shared _JsonSerializer As BoostJsonSerializer
    Public Shared Function GetInstance() As BoostJsonSerializer

        ' Not locked. Two threads may each create an instance, which is harmless because the class
        ' holds no state.
        If _JsonSerializer Is Nothing Then
            _JsonSerializer = New BoostJsonSerializer
        End If

        Return _JsonSerializer
    End Function


#End Region
End Class


Public Class OrderedContractResolver
    Inherits DefaultContractResolver

    Protected Overrides Function CreateProperties(type As Type, memberSerialization As MemberSerialization) As IList(Of JsonProperty)
        ' Sorts members by JSON name; members declared as "b", "a", "c" are written as "a", "b",
        ' "c".
        Return MyBase.CreateProperties(type, memberSerialization).OrderBy(Function(p) p.PropertyName).ToList()
    End Function

End Class

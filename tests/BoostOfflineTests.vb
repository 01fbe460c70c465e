Imports BoostApiSDK
Imports Newtonsoft.Json

''' <summary>
''' These tests need no gateway and belong to no collection.
''' </summary>
Public Class BoostOfflineTests

    <Fact>
    Public Sub SerializedErrorMessageReadsBothErrorShapes()
        ' The OAuth shape (error, error_description) is read as an ApiWebErrorResult.
        Dim oauth = BoostAPIManager.SerializedErrorMessage("{""error"":""invalid_grant"",""error_description"":""Bad key""}")
        Assert.IsType(Of ApiWebErrorResult)(oauth)
        Assert.Equal("invalid_grant", oauth.GetErrorCode())
        Assert.Equal("Bad key", oauth.GetErrorMessage())

        ' The errorCode and errorMessage shape is read as an ApiErrorCodeResult.
        Dim coded = BoostAPIManager.SerializedErrorMessage("{""errorCode"":""E0046"",""errorMessage"":""Duplicate""}")
        Assert.IsType(Of ApiErrorCodeResult)(coded)
        Assert.Equal("E0046", coded.GetErrorCode())
        Assert.Equal("Duplicate", coded.GetErrorMessage())

        ' An empty string still gives an object, not Nothing, and its code is Nothing.
        Assert.Null(BoostAPIManager.SerializedErrorMessage("").GetErrorCode())
    End Sub

    <Fact>
    Public Sub ErrorCodeHelperDescribesListedCodesAndFallsBackForNone()
        Dim helper = BoostErrorCodeHelper.FactoryMethod()
        Assert.StartsWith("Invalid amount for Payment Transaction", helper.GetBoostErrorCodeDescription(BoostErrorCode.E0018))
        ' BoostErrorCode.None falls back to the text for status 400.
        Assert.StartsWith("Status code 400, Bad Request.", helper.GetBoostErrorCodeDescription(BoostErrorCode.None))
    End Sub

    <Fact>
    Public Sub JsonSettingsLeaveOutNullsAndOrderNames()
        Dim data As New ApiPaymentTransactionRequestData With {.posRefNum = "R1", .merchantId = "M1", .amount = 2.5}
        Dim json = JsonConvert.SerializeObject(data, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)
        ' The unset fields are left out, and the names come out in alphabetical order rather than
        ' in the order they were set.
        Assert.Equal("{""amount"":2.5,""merchantId"":""M1"",""posRefNum"":""R1""}", json)
    End Sub

End Class

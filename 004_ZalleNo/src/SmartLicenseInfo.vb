' Keeps one shared record of which product license is active on this machine, stored as the
' integer code 1, 2 or 0. InitLicenseInfo creates a reader from the SLR library, checks
' SmartBizSQL first and then SmartBizSolution, stores the code for the first one found activated,
' and passes the reader to the library's shared instance. IsActivated and LicenseType are both
' derived from that code. InitLicenseInfo must run before the activation and deactivation calls,
' because they use the reader it creates.
Imports SLR

Public Class SmartLicenseInfo

    Public Enum SystemLicenseType As Integer
        SmartBizSQL = 1
        SmartBizSolution = 2
        Evaluation = 0
    End Enum

    Private Shared FInstance As SmartLicenseInfo
    Private FLicenseRockeyNumber As Integer
    Private FSLRLicenseReader As SLR.SmartLicenseReader
    Public Enum SystemEvaluationLicenseType As Integer
        Full_Version = 0
        General_Retail = 1
        OneEZ = 2
        OneFNB = 3
    End Enum


#Region "Property"

    Public Property LicenseRockeyNumber() As Integer
        Get
            Return FLicenseRockeyNumber
        End Get
        Set(ByVal value As Integer)
            FLicenseRockeyNumber = value
        End Set
    End Property

    Public ReadOnly Property IsActivated() As Boolean
        Get
            ' Any nonzero code counts as activated. A value other than 1 or 2 set through the
            ' property would count as activated while LicenseType reports Evaluation.
            Return FLicenseRockeyNumber <> 0
        End Get
    End Property

    Public ReadOnly Property LicenseType() As SystemLicenseType
        Get
            ' Code 1 gives case 0, which is SmartBizSQL. Code 2 gives case 1, which is
            ' SmartBizSolution. Code 0, or any other value such as 5, falls to Evaluation.
            Select Case (LicenseRockeyNumber - 1)
                Case 0
                    Return SystemLicenseType.SmartBizSQL
                Case 1
                    Return SystemLicenseType.SmartBizSolution
                Case Else
                    Return SystemLicenseType.Evaluation
            End Select
        End Get
    End Property
#End Region

#Region "Reference"
    Public Shared Function Instance() As SmartLicenseInfo

        ' The instance is created on the first call and the same object is returned after that.
        If FInstance Is Nothing Then
            FInstance = New SmartLicenseInfo
        End If
        Return FInstance

    End Function

    Public Sub InitLicenseInfo()
        FSLRLicenseReader = New SLR.SmartLicenseReader
        With FSLRLicenseReader
            ' SmartBizSQL is checked first, so the code is 1 if both products are activated.
            .FindLicenseByName("SmartBizSQL")
            If .ProductIsActivate Then
                LicenseRockeyNumber = 1
            Else
                .FindLicenseByName("SmartBizSolution")
                If .ProductIsActivate Then
                    LicenseRockeyNumber = 2
                Else
                    LicenseRockeyNumber = 0
                End If
            End If
        End With
        SmartLicenseReader.Instance.RefreshData(FSLRLicenseReader)
    End Sub

    Public Sub ShowLicenseActivationScreen()
        ' This uses the reader that InitLicenseInfo created.
        FSLRLicenseReader.AgentRegisterLicense()
    End Sub
    Public Sub DeactivateLicense()
        FSLRLicenseReader.AgentDeactivateLicense()
    End Sub
#End Region
End Class

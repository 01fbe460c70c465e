' Form handlers that export one counter's master data and live promotions, decide whether the
' Smart Updater may open from the license and cover state, and load and refresh Boost e-wallet
' credentials. Each export query embeds the counter typed in txtCounter, quoted by stQuotedStr,
' and is passed to ExportTable with a target name. GetEwalletSetting fills the form-level Boost
' fields and enables the refresh timer. BoostAuthentication reads BoostIsSandBox from those
' fields, so the sandbox choice follows whatever GetEwalletSetting last loaded. A successful
' authentication writes the new token back to AcBoostSetting and restarts the timer.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports SLR
Imports BoostApiSDK
Imports System.Windows.Forms


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub btnSmartiCenterExport_Click(sender As Object, e As EventArgs) Handles btnSmartiCenterExport.Click
        ' The folder is created before the counter check, so it exists even when the check fails
        ' and the export is abandoned.
        Dim dir As New DirectoryInfo("C:\SolvaTixSQL\SmartData\Export")
        If Not dir.Exists Then
            dir.Create()
        End If

        ' When CheckValidCounter is false, nothing is exported and no message is shown here.
        If Not CheckValidCounter Then Exit Sub
        ' All exports share one Try, so an exception in any ExportTable call stops the ones after
        ' it. Tables already exported stay as they are, and the user sees only a generic error
        ' without the exception text.
        Try
            ' Only active stock of the entered counter is exported. PosPwpAmount and Discount are
            ' emitted as constant 0 columns rather than read from the view.
            ExportTable("Select StockID, BarCode, Uom, Description, PosPrice, Description1, Category, Cost, Price1, Price2, Price3, Price4, Price5, BalanceQty, Notes, Grp, Brand, Colour, Sizes, ISBN, Pwp, PwpDate, PwpEndDate, DiscQty, UomDiscount, chPriceExc, EditDate, MinimumPrice, PosPoints, PosRedeemPoints, PwpAmount, PosPwpPrice, PosIsFreeOne, PromoPrice,PromoStaTime, PromoEndTime, StkStaDate, FreeStaDate, Counter, FreeEndDate, MixID, MixStaDate, MixEndDate, MixNoItem, MixDiscount, Tax, Active, NextModifierGroup, IsValue, IsBaseUom, ArticleNo, PosUpdateDate, CostingMethod, 0 As PosPwpAmount, 0 As Discount From vwPOSStockAll Where Counter = " & stQuotedStr(txtCounter.Text) & " and Active = 'Y'", "AcStkAll")

            ' The WHERE filters on c.Counter, so barcodes with no active AcStkBal row for this
            ' counter are dropped even though the join is a left join.
            ExportTable("Select a.StockID, a.Uom, a.Barcode, c.Counter, b.EditDate From AcStkMultiBarcode a Left Outer Join (Select Code, EditDate From AcStkALl Where Active='Y') b ON a.StockID = b.Code Left Outer Join (Select Code, Counter From AcStkBal Where Active ='Y') c ON a.StockID = c.Code WHERE c.Counter= " & stQuotedStr(txtCounter.Text), "AcStkMultiBarcode ")

            ' Groups, categories, modifiers and menu tables are exported in full, without any
            ' counter filter.
            ExportTable("Select * from AcGroup", "AcGroup")

            ExportTable("Select * from AcCat", "AcCat")

            ' Members come through active AcCardCounter links for this counter, excluding type
            ' 'S'. IsNull turns missing dates, discounts and point balances into 0, so those
            ' exported columns hold no nulls.
            ExportTable("SELECT a.Code, a.Name, a.Address1, a.Address2, a.Address3, a.Address4, a.Area, a.Tel1, a.Tel2, a.Fax, a.Email, a.Password, a.Race, IsNull(a.DOB, 0) as DOB, a.Occupation, a.MaritalStatus, a.IncomeCode, a.CreateBy, a.CreateDate, a.EditBy, a.EditDate, a.SalesPerson, a.Gender, a.Name1, a.HandPhone, a.Contact1, a.Contact2, a.AllowExceed, a.IsMember, a.ICNo, a.MemberNo, IsNull(a.PointMethod, 0) as PointMethod, IsNull(a.PriceCode, 0) as PriceCode, IsNull(a.CustomerDiscount1, 0) as CustomerDiscount1, IsNull(a.CustomerDiscount2, 0) as CustomerDiscount2, IsNull(a.CustomerDiscount3, 0) as CustomerDiscount3, IsNull(a.CustomerDiscount4, 0) as CustomerDiscount4, a.CardGroup, a.CustomerTermID, IsNull(a.JoinDate, 0) as JoinDate, IsNull(a.ExpireDate, 0) as ExpireDate, IsNull(a.MarriageDate, 0) as MarriageDate, a.Active, IsNull(a.PointBal1, 0) as PointBal1, IsNull(a.PointBal2, 0) as PointBal2, a.Notes, a.Type FROM AcCard a Left Outer Join AcCardCounter b ON a.Code = b.CardID  Where a.Type <> 'S' and a.Active = 'Y' And b.Counter=" & stQuotedStr(txtCounter.Text) & " And b.Active='Y'", "AcCard")

            ' A user is included only when both the user and its link to this counter are active.
            ExportTable("Select a.Code, a.Name,a.CreateDate,a.CreateBy,a.EditDate,a.EditBy,a.FNBPassword,a.Active,a.IsSupervisor From AcPersonal a Left Outer Join AcPersonalCounter b ON a.Code= b.UserCode Where a.Active = 'Y' And b.Active='Y' And b.Counter=" & stQuotedStr(txtCounter.Text), "AcPersonal")

            ' Here only the counter link must be active; the salesperson's own Active flag is not
            ' checked.
            ExportTable("Select a.Code, a.Name, a.Commission, a.CreateBy,a.CreateDate, a.EditBy, a.EditDate From AcSM a Left Outer Join AcSMCounter b ON a.Code = b.SalesPersonCode Where b.Active='Y' and b.Counter=" & stQuotedStr(txtCounter.Text), "AcSM")

            ' A null modifier barcode is exported as an empty string.
            ExportTable("Select ModifierGroup, Modifier, IsStk, Price, IsNull(Barcode,'') As Barcode From AcModifier", "AcModifier")
            ExportTable("Select Barcode, ModifierGroup, ModifierGroupQty, NextModifierGroup From AcModifierItem", "AcModifierItem")
            ExportTable("Select Code, Printer, ModifierGroupQty, NextModifierGroup From AcModifierGroup", "AcModifierGroup")

            ExportTable("Select * from AcPosMenu", "AcPosMenu")
            ExportTable("Select * from AcPosCatMenu", "AcPosCatMenu")
            ExportTable("Select * from AcPosItemMenu", "AcPosItemMenu")

            ' Each of Card1 to Card5 is looked up in AcCreditCard, and a code with no match yields
            ' an empty description instead of null.
            ExportTable("Select Card1,Card2,Card3,Card4,Card5,AllowPoint, Points,PointAmount,PwpGrp1,PwpGrp2,PwpGrp3, IsNull((Select Description from AcCreditCard Where Code = AcDefacc.Card1),'') as Card1Desc, IsNull((Select Description from AcCreditCard Where Code = AcDefacc.Card2),'') as Card2Desc, IsNull((Select Description from AcCreditCard Where Code = AcDefacc.Card3),'') as Card3Desc, IsNull((Select Description from AcCreditCard Where Code = AcDefacc.Card4),'') as Card4Desc, IsNull((Select Description from AcCreditCard Where Code = AcDefacc.Card5),'') as Card5Desc from AcDefAcc", "AcDefAcc")

            ' Only confirmed PWP documents whose date window covers now are taken. DateEnd is
            ' compared with one day before now: at 15:00 on the 10th the cutoff is 15:00 on the
            ' 9th, so a promotion ending at midnight on the 10th is still exported that day. A
            ' master with no detail rows yields one row with null stock columns.
            ExportTable("SELECT a.Counter, a.DocumentType, a.DateStart, a. DateEnd, a.TimeStart, a.TimeEnd, b.StockID, b.UOM, b.PWPPrice, b.PWPAmount,b.DetailActive, a.Confirmation, a.Active FROM AcDrataZoPromoM a LEFT OUTER JOIN (Select DocumentNo,StockID, UOM, PWPPrice, PWPAmount, Active As DetailActive FROM AcDrataZoPromoD) b ON a.DocumentNo = b.DocumentNo WHERE a.Counter=" & stQuotedStr(txtCounter.Text) & " And DocumentType ='PWP'  And Confirmation ='Y'  And DateStart <=GetDate()  And DateEnd >= DateAdd(d,-1,GetDate()) ", "AcDrataZoPromoPWP")
            ' Mix-and-match rows carry MixID, MixQty and Discount from the master, with the same
            ' confirmation and date window as the PWP export.
            ExportTable("SELECT a.Counter, a.DocumentType, a.DateStart, a. DateEnd,a.TimeStart, a.TimeEnd, b.StockID, b.UOM, b.DetailActive, a.Confirmation, a.Active, a.MixID, a.MixQty, a.Discount FROM AcDrataZoPromoM a LEFT OUTER JOIN (Select DocumentNo,StockID, UOM, PWPPrice, PWPAmount, Active As DetailActive FROM AcDrataZoPromoD) b ON a.DocumentNo = b.DocumentNo WHERE a.Counter=" & stQuotedStr(txtCounter.Text) & " And a.DocumentType ='MIXNMATCH'  And a.Confirmation ='Y'  And a.DateStart <=GetDate()  And a.DateEnd >= DateAdd(d,-1,GetDate()) ", "AcDrataZoPromoMixNMatch")
            ' Because the WHERE tests b columns, card-group rows with no matching master document
            ' are dropped.
            ExportTable("SELECT b.CardGroup, a.DiscountType, a.DiscountTypeDesc, a.Discount, b.DateStart, b.DateEnd, b.TimeStart, b.TimeEnd, b.Counter, b.Confirmation, b.DocumentType FROM AcDrataZoPromoCardGroup a LEFT OUTER JOIN AcDrataZoPromoM b ON a.DocumentNo = b.DocumentNo WHERE b.Counter=" & stQuotedStr(txtCounter.Text) & " And DocumentType ='CARDDISC'  And Confirmation ='Y'  And DateStart <=GetDate()  And DateEnd >= DateAdd(d,-1,GetDate()) ", "AcDrataZoPromoCardGroup")
            ' Both this export and AcDrataZoPromoDiscountQty read QTYDISC documents, split by
            ' QtyDiscType 1 and 4. Documents with any other QtyDiscType are exported by neither.
            ExportTable("SELECT a.Counter, a.DocumentType, a.DateStart, a. DateEnd,a.TimeStart, a.TimeEnd, b.StockID, b.UOM, b.DetailActive, a.Confirmation, a.Active, a.QtyDiscType FROM AcDrataZoPromoM a LEFT OUTER JOIN (Select DocumentNo,StockID, UOM, Active As DetailActive FROM AcDrataZoPromoD) b ON a.DocumentNo = b.DocumentNo WHERE a.Counter=" & stQuotedStr(txtCounter.Text) & " And a.DocumentType ='QTYDISC'  And a.Confirmation ='Y'  And a.QtyDiscType = 1  And a.DateStart <=GetDate()  And a.DateEnd >= DateAdd(d,-1,GetDate()) ", "AcDrataZoPromoBuyNFreeN")
            ' Stock promotions are read from vwGetPromotion instead of joining the master and
            ' detail tables directly.
            ExportTable("SELECT DateStart, DateEnd, TimeStart, TimeEnd, DocumentType, StockID, Uom, PromoPrice, BuyFixedQty, QtyDiscValue, IsQtyDiscValue, Counter FROM vwGetPromotion Where Counter=" & stQuotedStr(txtCounter.Text) & " And DocumentType ='STKPROMO'  And Confirmation ='Y'  And DateStart <=GetDate()  And DateEnd >= DateAdd(d,-1,GetDate()) ", "AcDrataZoPromoStockPromo")
            ' This query also carries BuyFixedQty and FixedQtyDiscount from the master.
            ExportTable("SELECT a.Counter, a.DocumentType, a.DateStart, a. DateEnd,a.TimeStart, a.TimeEnd, b.StockID, b.UOM, b.DetailActive, a.Confirmation, a.Active, a.QtyDiscType, a.BuyFixedQty, a.FixedQtyDiscount FROM AcDrataZoPromoM a LEFT OUTER JOIN (Select DocumentNo,StockID, UOM, Active As DetailActive FROM AcDrataZoPromoD) b ON a.DocumentNo = b.DocumentNo Where Counter=" & stQuotedStr(txtCounter.Text) & " And DocumentType ='QTYDISC'  And QtyDiscType = 4  And Confirmation ='Y'  And DateStart <=GetDate()  And DateEnd >= DateAdd(d,-1,GetDate()) ", "AcDrataZoPromoDiscountQty")


            ' Shown only when every export above finished without an exception.
            MsgBox("Export Data Succeeded.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Error Export Data.", MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub btnCheckUpdates_Click(sender As Object, e As EventArgs) Handles btnCheckUpdates.Click

        Dim MyTable As New DataTable
        MyTable = OpenSql("Select IsNull(Count(DocumentNo),0) as icount from Accsm")

        Dim SlsSerialKey As String
        ' The reader is obtained through its shared Instance property, not constructed here.
        Dim reader As SmartLicenseReader = SmartLicenseReader.Instance

        SlsSerialKey = reader.ProductSerialKey

        Dim myAgent As SmartLicenseAgent
        ' With an active subscription and days remaining, the cover serial is validated by the
        ' agent. If validation throws, the updater opens anyway.
        If reader.CoverIsSubscribe And reader.CoverDaysToExpire > 0 Then
            Try
                myAgent = New SmartLicenseAgent
                If myAgent.CheckIsCoverDateValid(reader.CoverSerialKey) = True Then
                    SmartUpdaterInfo.OpenSmartUpdater()
                Else
                    MessageBox.Show("Cannot open Smart Updater." & vbCrLf & vbCrLf & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Catch
                SmartUpdaterInfo.OpenSmartUpdater()
            End Try
        ElseIf SlsSerialKey = "" And reader.CoverIsSubscribe = False Then
            SmartUpdaterInfo.OpenSmartUpdater()
        End If

        ' This chain runs independently of the one above. For example, when subscribed with
        ' CoverDaysToExpire = -3, the first chain does nothing and this branch shows the expired
        ' message. When subscribed with exactly 0 days, neither chain acts.
        If SlsSerialKey <> "" And reader.CoverIsSubscribe = False Then
            Try
                ' If showing the warning throws, the updater is opened instead.
                MessageBox.Show("Cannot open Smart Updater." & vbCrLf & vbCrLf & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Catch
                SmartUpdaterInfo.OpenSmartUpdater()
            End Try
        ElseIf reader.CoverDaysToExpire < 0 Then
            Try
                MessageBox.Show("Cannot open Smart Updater." & vbCrLf & vbCrLf & "Smart Cover Expired. Please renew Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Catch
                SmartUpdaterInfo.OpenSmartUpdater()
            End Try
        End If

        ' Only the local reference is cleared; the shared instance itself is untouched.
        reader = Nothing
    End Sub

    ''' <summary>
    ''' Only the first row of AcBoostSetting is used. Its values are kept as strings in form-level
    ''' fields shared with BoostAuthentication. When no row exists, the fields and timer keep their
    ''' previous state. Errors go to lstLog rather than a message box.
    ''' </summary>
    Private Sub GetEwalletSetting()
        Try
            Dim dt As DataTable = OpenSql("Select MerchantId,BoostApiKey,BoostApiSecret,BoostAPIToken,IsSandBox from AcBoostSetting")
            If dt.Rows.Count > 0 Then
                boostApiKey = dt.Rows(0)("BoostApiKey").ToString
                BoostApiSecret = dt.Rows(0)("BoostApiSecret").ToString
                BoostMerchantId = dt.Rows(0)("MerchantId").ToString
                boostApiToken = dt.Rows(0)("BoostAPIToken").ToString
                BoostIsSandBox = dt.Rows(0)("IsSandBox").ToString

                Me.txtBoostApiToken.Text = boostApiToken
                Me.TimerBoostRefreshToken.Enabled = True

            End If
        Catch ex As Exception
            lstLog.Items.Add("WeChat Refresh Token error - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The BoostApiSecret parameter shadows the form field of the same name, so this method uses
    ''' the passed value.
    ''' </summary>
    Private Sub BoostAuthentication(ByVal apiKey As String, ByVal BoostApiSecret As String)
        Try
            ' In VB a Nothing string compares equal to "", so a missing key or secret also returns
            ' silently without logging.
            If apiKey = "" Or BoostApiSecret = "" Then
                Exit Sub
            End If
            Dim authData = New BoostApiSDK.ApiAuthenticationData()
            authData.apiKey = apiKey
            authData.apiSecret = BoostApiSecret
            Dim authResult = New BoostApiSDK.ApiAuthenticationResult()
            Dim errorMessage As String = ""
            Dim sErrorResult As New BoostApiSDK.ApiErrorResult
            Dim IsSandBox As Boolean = False

            ' Sandbox mode is chosen only when the stored flag is exactly "Y"; any other value,
            ' including lowercase, selects production.
            If BoostIsSandBox = "Y" Then
                IsSandBox = True
            Else
                IsSandBox = False
            End If

            Dim apiManager As BoostApiSDK.BoostAPIManager = New BoostApiSDK.BoostAPIManager(IsSandBox)
            Dim IsSucess As Boolean = apiManager.DoPostAuthentication(authData, authResult, errorMessage, sErrorResult)
            ' Success needs both the returned flag and a non-null token; an empty token string
            ' would still pass.
            If IsSucess = True AndAlso authResult.apiToken IsNot Nothing Then
                Me.txtBoostApiToken.Text = authResult.apiToken
                boostApiToken = authResult.apiToken

                ' This UPDATE has no WHERE clause, so every row of AcBoostSetting receives the
                ' token, keeping it in step with the first row that GetEwalletSetting reads.
                OpenSql("Update AcBoostSetting Set BoostAPIToken = " & stQuotedStr(boostApiToken))

                ' Stopping and starting restarts the interval, so the next refresh is timed from
                ' this successful authentication.
                TimerBoostRefreshToken.Stop()
                TimerBoostRefreshToken.Start()
            Else
                ' On failure, the SDK error object's message is shown, and the stored token and
                ' timer stay unchanged.
                MsgBox(sErrorResult.GetErrorMessage)
            End If

        Catch ex As Exception
            lstLog.Items.Add("Boost Refresh Token error - " & ex.Message)
        End Try
    End Sub

End Class

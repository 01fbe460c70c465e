' Modal lookup dialog. ExecLookup runs the caller's SQL on the server named in Form1, binds the
' rows to the grid, stores the column spec and result field, and blocks on ShowDialog. On Load,
' the spec sets each column's width, hides columns whose width is zero, and sizes the form to fit.
' OK, or a double-click, copies the chosen field of the current row into sLookupResult. ExecLookup
' then returns that value, or the caller's previous text if nothing was picked.
Imports System.Data.SqlClient
Imports RemObjects.DataAbstract.Server
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.SqlServer
Imports System.Security.Cryptography
Imports RemObjects.InternetPack
Imports RemObjects.SDK
Imports RemObjects.SDK.Server
Imports ZalleNo.ServerDBTableAdapters
Imports RalsaTra
Imports SLR
Imports BoostApiSDK

Public Class frmLookup

    Public sLocalColumns, sLookupResult, sLocalField As String

    Private Sub frmLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, k, m As Integer
        Dim iTotal As Integer
        Dim ll As Integer

        ll = Len(sLocalColumns)
        i = 0
        ' The spec is made of 5-character entries: 4 digits for the width plus 1 separator. For
        ' "0100 0000 0080", column 0 gets width 100 and column 1 is removed. The old third column
        ' then shifts down to index 1 and gets width 80, which is why i only advances when a
        ' column is kept. In this example iTotal ends at 182.
        Do While k < ll
            m = CInt(sLocalColumns.Substring(k, 4))
            If m = 0 Then
                grdLookup.Columns.Remove(grdLookup.Columns.Item(i).Name.ToString)
            Else
                grdLookup.Columns.Item(i).Width = m
                iTotal = iTotal + m + 1
                i = i + 1
            End If
            k = k + 5
        Loop

        ' For 182, the total of 182 + 49 = 231 is below 620, so the form stays at 620 wide. Wider
        ' grids stretch the form, and the OK button keeps a 40-pixel right margin.
        If iTotal + 8 + 41 < 620 Then
            Me.Width = 620
            btnOK.Left = 580 - btnOK.Width
        Else
            Me.Width = iTotal + 8 + 41
            btnOK.Left = iTotal + 8 + 41 - 40 - btnOK.Width
        End If


    End Sub
    Public Function ExecLookup(ByVal sSql As String, ByVal sTitle As String, ByVal sField As String, ByVal sLastText As String, ByVal sColumns As String) As String

        Dim da As SqlDataAdapter
        Dim ds As DataSet
        Dim dt As DataTable
        Dim iTotalWidth As Integer
        Dim iWidth() As Integer
        Dim i, sl As Integer

        ' This connects with the Windows account, on the Master catalog.
        da = New SqlDataAdapter(sSql, "Data Source=" + Form1.txtServerName.Text + ";" + "Initial Catalog=Master;integrated security=true")
        ds = New DataSet
        dt = New DataTable("Lookup")
        ReDim iWidth(20)

        sLocalColumns = sColumns
        sLocalField = sField

        iTotalWidth = 0
        i = 0
        da.Fill(ds, "Lookup")

        bsLookup.DataSource = ds.Tables("Lookup")
        grdLookup.DataSource = ds.Tables("Lookup")

        sl = Len(sColumns)
        Me.Text = sTitle
        ' ShowDialog blocks until the form closes, so sLookupResult is already set when the code
        ' below runs.
        Me.ShowDialog()


        ' The result is empty when no row was current or the form closed without OK.
        If sLookupResult = "" Then
            Return sLastText
        Else
            Return sLookupResult
        End If


    End Function

    Private Sub grdLookup_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdLookup.DoubleClick
        ' Queued: Mono's DataGridView still uses its handle after this handler, and OK disposes it.
        Me.BeginInvoke(New EventHandler(AddressOf btnOK_Click), sender, e)
    End Sub

    Private Sub frmLookup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Every close disposes the form and its grid, so each lookup needs a new frmLookup.
        bsLookup.Dispose()
        grdLookup.Dispose()
        Me.Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If bsLookup.Current IsNot Nothing Then
            Dim row As DataRow = CType(bsLookup.Current, DataRowView).Row
            ' The value is read from the grid cell in column sLocalField of the current row.
            sLookupResult = grdLookup.Item(sLocalField, grdLookup.CurrentRow.Index).Value.ToString
        End If

        Me.Close()

    End Sub

End Class

Imports System.Web.Services
Imports System.Web.Script.Services
Imports System.Web.UI
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Web.UI.WebControls
Imports System.Web
Imports System.Web.Services.Protocols
Imports System.Web.HttpRequest
Imports System.Web.UI.Page
Imports System.Math
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls.DataGrid
Imports Microsoft.VisualBasic
Imports System.Drawing.Color
Imports CylazaFx40.Sysatro.CAS.Core
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.SqlDataLayer
Partial Class IP_DischargeBilling
    Inherits System.Web.UI.Page

    ' On the first request: the settings that the lists' handlers format by, then the lists of
    ' the admission named by the query string's IpNo.
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Postbacks return here at once, so the queries below run only on the first request; a
        ' postback does not reload the lists or the settings.
        If IsPostBack Then Exit Sub
        ' Rows(0) takes the first settings row only, and throws if the settings table has no rows.
        Dim settings As DataRow = ReadRows("SELECT decimal_count, tax_enabled FROM settings", Nothing).Rows(0)
        ' Both settings are stored as text in hidden fields because the row templates' binding
        ' handlers read them: hidTaxenabled is tested against "N" and hiddecimalcount against 3.
        ' They must be set before any ShowRows call below, since binding runs those handlers.
        hiddecimalcount.Value = settings("decimal_count").ToString()
        hidTaxenabled.Value = settings("tax_enabled").ToString()
        Dim ipNo As String = Request.QueryString("IpNo")
        ' Without an IpNo none of the lists is bound, and each keeps the visibility its markup
        ' gives it.
        If String.IsNullOrEmpty(ipNo) Then Exit Sub
        hidipno.Value = ipNo
        ' The IP number always reaches the database as the parameter @IpNo and is never joined
        ' into the SQL text.
        ShowRows(rptsearch, "SELECT * FROM discharge_bills WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptModifiedBills, "SELECT * FROM modified_discharge_bills WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptRoomRentDetl, "SELECT * FROM room_rent_details WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptPtRoomSearch, "SELECT * FROM patient_rooms WHERE ip_no = @IpNo", ipNo)
        ' Room categories are not filtered by admission, so Nothing is passed and ReadRows adds no
        ' parameter.
        ShowRows(rptRoomcatgory, "SELECT * FROM room_categories", Nothing)
        ShowRows(rptLabBills, "SELECT * FROM procedure_bills WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptLabBillBottom, "SELECT * FROM procedure_bill_lines WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptBillRefund, "SELECT * FROM bill_refunds WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptpharm, "SELECT * FROM pharmacy_bills WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptSurgery, "SELECT * FROM surgeries WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptAdvance, "SELECT * FROM advances WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptAllocation, "SELECT * FROM allocations WHERE ip_no = @IpNo", ipNo)
        ShowRows(rptcrdetails, "SELECT * FROM credit_details WHERE ip_no = @IpNo", ipNo)
    End Sub

    ''' <summary>
    ''' Binds one repeater to the rows its query returns. DataBind runs the repeater's templates and
    ''' their DataBinding handlers once for each row, plus header and footer.
    ''' </summary>
    Private Sub ShowRows(ByVal list As Repeater, ByVal sql As String, ByVal ipNo As String)
        list.DataSource = ReadRows(sql, ipNo)
        list.DataBind()
        ' rptPtRoomSearch and rptSurgery start hidden; a list that is bound shows its rows.
        list.Visible = True
    End Sub

    ' Reads rows through the provider that web.config names for the connection string "Billing",
    ' with the admission's IP number as the parameter @IpNo when one is given.
    Private Function ReadRows(ByVal sql As String, ByVal ipNo As String) As DataTable
        ' If web.config has no "Billing" entry, setting is Nothing and the next line throws.
        Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Billing")
        ' The factory comes from the configured provider name, so the "@IpNo" parameter name must
        ' be a form that provider accepts.
        Dim factory As DbProviderFactory = DbProviderFactories.GetFactory(setting.ProviderName)
        ' Using closes the connection even when the query throws.
        Using connection As DbConnection = factory.CreateConnection()
            connection.ConnectionString = setting.ConnectionString
            connection.Open()
            Dim command As DbCommand = connection.CreateCommand()
            command.CommandText = sql
            ' With ipNo Nothing no parameter is added, so a query that names @IpNo fails when it
            ' runs.
            If ipNo IsNot Nothing Then
                Dim parameter As DbParameter = command.CreateParameter()
                parameter.ParameterName = "@IpNo"
                parameter.Value = ipNo
                command.Parameters.Add(parameter)
            End If
            ' The rows are copied into the DataTable before the connection closes, so the returned
            ' table stays usable afterwards.
            Dim rows As New DataTable()
            rows.Load(command.ExecuteReader())
            Return rows
        End Using
    End Function
End Class

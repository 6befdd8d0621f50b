Imports System.Web.Services
Imports System.Web.Script.Services
Imports System.Web.UI
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Web.UI.WebControls
Imports System.Web
Partial Public Class IP_DischargeBilling
    Inherits System.Web.UI.Page
End Class

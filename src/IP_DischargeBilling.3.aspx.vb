Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Web.HttpRequest
Imports System.Web.UI.Page
Imports System.Math
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls.DataGrid
Imports Microsoft.VisualBasic
Imports System.Drawing.Color
Imports CylazaFx40.Sysatro.CAS.Core
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.SqlDataLayer
Partial Class IP_DischargeBilling
    Inherits System.Web.UI.Page

End Class

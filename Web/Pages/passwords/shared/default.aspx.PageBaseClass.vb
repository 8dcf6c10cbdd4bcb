Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.Script.Serialization
Imports System.Web.UI

Partial Class passwords_shared_default
    Inherits System.Web.UI.Page


End Class

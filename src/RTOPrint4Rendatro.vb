' Declares a public class that has no members, so it defines no behaviour.
Imports Fennoren.TO.Data
Imports Fennoren.TO.PRN.Data
Imports System.Data.SqlClient
Imports Fennoren.ShopAid4Sql
Imports Fennoren.Web.Util4TOPrint
Imports Fennoren.Help

Public Class RTOPrint4Rendatro

End Class

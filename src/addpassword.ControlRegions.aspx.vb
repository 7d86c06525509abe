Imports System.Web.UI
Imports System.IO
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Partial Class passwords_shared_addpassword
    Inherits System.Web.UI.Page


    '*************************************************************************************************
    '**                                                                                             **
    '**                                    addPassword.aspx                                         **
    '**                                                                                             **
    '**                             Core Component of Gembox                                        **
    '**                                                                                             **
    '**     This component is used to categorize and store user password used in web sites,         **
    '**                  server, smtp servers or alike                                              **
    '**                                                                                             **
    '*************************************************************************************************

#Region "Controls"

#Region "Title"
#Region "Generated Control"

#End Region
#End Region

#Region "Group"
#Region "Generated Control"

#End Region
#End Region

#Region "Sub category"
#Region "Generated Control"

#End Region
#End Region

#Region "Login URL"
#Region "Generated Control"

#End Region
#End Region

#Region "notes"
#Region "Generated Control"

#End Region
#End Region

#End Region

End Class

Partial Public Class Stickies_Main
    Inherits System.Windows.Forms.Form


#Region "Field Explorer Menu"

#End Region

#Region "Main Menu"

#End Region

#Region "Field Settings - Update"

#End Region
#Region "Field Board Data"

#End Region

End Class

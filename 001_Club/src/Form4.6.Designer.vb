Partial Class Form4
    Inherits System.Windows.Forms.Form

    Friend WithEvents API2TableAdapter As club.clubDataSet14TableAdapters.classTableAdapter
    Friend WithEvents MainMobileOrdersTableAdapter As club.clubDataSet20TableAdapters.maindataTableAdapter
End Class

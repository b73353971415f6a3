Imports System.Data.SqlClient
Imports TELTANORSystem.GUI.Controls

Partial Public Class ucpaf300
    Inherits System.Windows.Forms.UserControl


#Region "ControlWiring"

#End Region

End Class

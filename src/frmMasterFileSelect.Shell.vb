Imports QSSNETControls
Imports QSSNETRestClients
Imports QSSNETShared
Imports TELTANORNetDatabases
Partial Public Class frmMasterFileSelect
  Inherits System.Windows.Forms.Form

#Region "Public Event Declarations"

#End Region
#Region "Class Level Private variable for use in XDS Callbacks"
#End Region

End Class

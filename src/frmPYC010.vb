Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls

Imports TELTANORNets.Restclients


Partial Public Class frmPYC010
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    '***Required PB designer variable
#End Region

#Region " Form/Control Declarations "

#End Region

End Class

' Stand-in for the maker's framework interfaces: IDataForm (split between the root QSSNETBase
' namespace and TELTANORSystem.TELTANORNetBase, which inherits it), ITerminator, IMasterfileRetriever.

Namespace QSSNETBase

    ''' <summary>The data-form members the program implements through the QSSNETBase name.</summary>
    Public Interface IDataForm
        ReadOnly Property ClosedBySpeedLinkTray() As Boolean
        Sub GetData(ByVal data As Object)
        Property HatchColor() As Color
        Property Header() As String
        Property ID() As String
        ReadOnly Property IsDirty() As Boolean
        Sub ResetDirtyFlag()
        Sub SaveData(ByVal data As Object)
        Sub ShowForm(ByVal caller As Object)
        Sub ValidateData(ByVal data As Object)
    End Interface

End Namespace

Namespace TELTANORSystem.TELTANORNetBase

    ''' <summary>A form showing one data object (frmCRISP).</summary>
    Public Interface IDataForm
        Inherits Global.QSSNETBase.IDataForm
        Event DataFormClosed(ByVal sender As Object, ByVal data As Object, ByVal header As String)
        Event DataFormShown(ByVal sender As Object, ByVal data As Object, ByVal header As String)
        Event DataObjectChanged(ByVal sender As Object, ByVal data As Object, ByVal header As String)
        ReadOnly Property CloseCancelled() As Boolean
        Sub CloseForm(ByVal caller As Object)
        Property CurrentDataObject() As Object
        Sub DeleteData(ByVal data As Object)
        Sub DisplayData()
        Sub DisplayData(ByVal data As Object)
        Property IsLinked() As Boolean
        Property Mode() As ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE
        ReadOnly Property otherObsjDD() As ToolStripDropDownButton
        ReadOnly Property switchToTSM() As ToolStripMenuItem
    End Interface

    ''' <summary>The object that ends the application (frmMain).</summary>
    Public Interface ITerminator
        Sub TerminateApplication(ByVal sender As Object, ByVal reason As String)
    End Interface

    ''' <summary>Marker of every master-file record class.</summary>
    Public Interface IMasterfileRetriever
    End Interface

End Namespace

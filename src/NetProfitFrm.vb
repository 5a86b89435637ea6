Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NetProfitFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that any method with a Handles Button4.Click clause runs when the
    ''' button is clicked, and assigning a new button to this field moves those handlers to it.
    ''' Friend access lets other code in the same assembly reach the control directly.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' SplitContainer has its own Panel1 and Panel2 properties. Those are not the same objects as
    ''' the Panel1 and Panel2 fields declared below, even though the names match, so check which one
    ''' a piece of code refers to.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' These labels are numbered 14 to 18 but declared out of order. Look a label up by its field
    ''' name, not by where it sits in this list.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four BindingSource fields sit between controls and the data loaded by the table
    ''' adapters below. Rows reach a bound control only after an adapter fills the table that a
    ''' binding source points at.
    ''' </summary>
    Friend WithEvents CompanyTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RptGenTimeTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportTittleTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportFromAndToTblBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The adapter types come from the RetailPlus.RPDataDataSetTableAdapters namespace, which
    ''' Visual Studio generates for a typed data set called RPDataDataSet. Their query methods and
    ''' column shapes are set by that data set definition, not by anything in this class.
    ''' </summary>
    Friend WithEvents CompanyTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.CompanyTblTableAdapter
    Friend WithEvents RptGenTimeTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.RptGenTimeTblTableAdapter
    Friend WithEvents ReportTittleTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ReportTittleTblTableAdapter
    Friend WithEvents ReportFromAndToTblTableAdapter As RetailPlus.RPDataDataSetTableAdapters.ReportFromAndToTblTableAdapter
    ''' <summary>
    ''' The class declares Panel1, Panel2 and Panel4 but no Panel3 field. Code written for this form
    ''' must not assume the panel numbers run in sequence.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A TextBox declared WithEvents like the other controls, so its TextChanged and similar events
    ''' can be wired with Handles clauses.
    ''' </summary>
    Friend WithEvents ViewPermissionclose As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This Windows Forms timer raises Tick on the UI thread, so a Tick handler can touch the text
    ''' boxes and grids directly. It raises no Tick while it is disabled.
    ''' </summary>
    Friend WithEvents ViewPerTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' A plain Panel field of the form, separate from SplitContainer1.Panel2, as noted above.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Because these are Friend fields, other forms in the assembly can read or write the text of
    ''' these boxes without going through a property.
    ''' </summary>
    Friend WithEvents VCNo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Visual Basic ignores case in identifiers, so VcName, VCName and vcname all mean this same
    ''' field. A new member whose name differs only in case would clash with it.
    ''' </summary>
    Friend WithEvents VcName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These grid columns keep designer-numbered names, and the numbers do not follow their order
    ''' on screen. Match a column by its field, not by the number in its name.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' LedName, LedCredit, MPurInv and MPrate are named by hand, unlike the numbered columns around
    ''' them. Renaming one means updating every code reference and Handles clause that uses the
    ''' field name.
    ''' </summary>
    Friend WithEvents LedName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedCredit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MPurInv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MPrate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column fields are declared here in a different order from their numbers. Deleting one field
    ''' does not delete the column from any grid that it was added to elsewhere.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Class-level Dim in Visual Basic is Private, so these three fields are visible only inside
    ''' this class. drag starts as False and both coordinates start at zero until code in this class
    ''' sets them.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' As Integer fields these are Int32. Visual Basic checks integer overflow by default, so
    ''' storing a value outside the Int32 range throws OverflowException.
    ''' </summary>
    Dim mousex As Integer
    ''' <summary>
    ''' This field is paired with mousex. The two start at zero together, so code that reads them
    ''' before they are set gets the point (0, 0).
    ''' </summary>
    Dim mousey As Integer

End Class

Option Strict Off
Option Explicit On

Namespace RPDataDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _categoryMasterTableAdapter As CategoryMasterTableAdapter
        
        Private _unitMasterTableAdapter As UnitMasterTableAdapter
        
        Private _ledgerNamesMasterTableAdapter As LedgerNamesMasterTableAdapter
        
        Private _aCGroupMasterTableAdapter As ACGroupMasterTableAdapter
        
        Private _ledgerTypeMasterTableAdapter As LedgerTypeMasterTableAdapter
        
        Private _applicationSettingsTableAdapter As ApplicationSettingsTableAdapter
        
        Private _mainSingleTableAdapter As MainSingleTableAdapter
        
        Private _mainLastINVTableAdapter As MainLastINVTableAdapter
        
        Private _pmrRcptMainTableAdapter As PmrRcptMainTableAdapter
        
        Private _invtitleTableAdapter As InvtitleTableAdapter
        
        Private _mainTableAdapter As MainTableAdapter
        
        Private _itemMasterTableAdapter As ItemMasterTableAdapter
        
        Private _ledgerMasterTableAdapter As LedgerMasterTableAdapter
        
        Private _headAllRptTableAdapter As HeadAllRptTableAdapter
        
        Private _ledgerReportTableAdapter As LedgerReportTableAdapter
        
        Private _voucherSettingsTableAdapter As VoucherSettingsTableAdapter
        
        Private _companyTblTableAdapter As CompanyTblTableAdapter
        
        Private _userPermissionsTableAdapter As UserPermissionsTableAdapter
        
        Private _userSingleTableAdapter As UserSingleTableAdapter
        
        Private _pmtRcptSingleTableAdapter As PmtRcptSingleTableAdapter
        
        Private _rptGenTimeTblTableAdapter As RptGenTimeTblTableAdapter
        
        Private _reportTittleTblTableAdapter As ReportTittleTblTableAdapter
        
        Private _reportFromAndToTblTableAdapter As ReportFromAndToTblTableAdapter
        
        Private _ergDatasTableAdapter As ErgDatasTableAdapter
        
        Private _batchNoHeadTableAdapter As BatchNoHeadTableAdapter
        
        Private _gSTTableAdapter As GSTTableAdapter
        
        Private _attachTableAdapter As AttachTableAdapter
        
        Private _diaryTableAdapter As DiaryTableAdapter
        
        Private _savePasswordTableAdapter As SavePasswordTableAdapter
        
        Private _manufacturerMasterTableAdapter As ManufacturerMasterTableAdapter
        
        Private _rackMasterTableAdapter As RackMasterTableAdapter
        
        Private _employeeMasterTableAdapter As EmployeeMasterTableAdapter
        
        Private _dBVerTableAdapter As DBVerTableAdapter
        
        Private _barcodeTblTableAdapter As BarcodeTblTableAdapter
        
        Private _itemMasterSettingsTableAdapter As ItemMasterSettingsTableAdapter
        
        Private _reBrandingTableAdapter As ReBrandingTableAdapter
        
        Private _servLocMasterTableAdapter As ServLocMasterTableAdapter
        
        Private _unitConversionTableAdapter As UnitConversionTableAdapter
        
        Private _dressMasterTableAdapter As DressMasterTableAdapter
        
        Private _dressSizeeTableAdapter As DressSizeeTableAdapter
        
        Private _scaleSettingsTableAdapter As ScaleSettingsTableAdapter
        
        Private _billWiseSettleTableAdapter As BillWiseSettleTableAdapter
        
        Private _tBTableAdapter As TBTableAdapter
        
        Private _bVSettlementTableAdapter As BVSettlementTableAdapter
        
        Private _thmMainTableAdapter As ThmMainTableAdapter
        
        Private _vCNoteMasterTableAdapter As VCNoteMasterTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CategoryMasterTableAdapter() As CategoryMasterTableAdapter
            Get
                Return Me._categoryMasterTableAdapter
            End Get
            Set
                Me._categoryMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UnitMasterTableAdapter() As UnitMasterTableAdapter
            Get
                Return Me._unitMasterTableAdapter
            End Get
            Set
                Me._unitMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LedgerNamesMasterTableAdapter() As LedgerNamesMasterTableAdapter
            Get
                Return Me._ledgerNamesMasterTableAdapter
            End Get
            Set
                Me._ledgerNamesMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ACGroupMasterTableAdapter() As ACGroupMasterTableAdapter
            Get
                Return Me._aCGroupMasterTableAdapter
            End Get
            Set
                Me._aCGroupMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LedgerTypeMasterTableAdapter() As LedgerTypeMasterTableAdapter
            Get
                Return Me._ledgerTypeMasterTableAdapter
            End Get
            Set
                Me._ledgerTypeMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ApplicationSettingsTableAdapter() As ApplicationSettingsTableAdapter
            Get
                Return Me._applicationSettingsTableAdapter
            End Get
            Set
                Me._applicationSettingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MainSingleTableAdapter() As MainSingleTableAdapter
            Get
                Return Me._mainSingleTableAdapter
            End Get
            Set
                Me._mainSingleTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MainLastINVTableAdapter() As MainLastINVTableAdapter
            Get
                Return Me._mainLastINVTableAdapter
            End Get
            Set
                Me._mainLastINVTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PmrRcptMainTableAdapter() As PmrRcptMainTableAdapter
            Get
                Return Me._pmrRcptMainTableAdapter
            End Get
            Set
                Me._pmrRcptMainTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property InvtitleTableAdapter() As InvtitleTableAdapter
            Get
                Return Me._invtitleTableAdapter
            End Get
            Set
                Me._invtitleTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MainTableAdapter() As MainTableAdapter
            Get
                Return Me._mainTableAdapter
            End Get
            Set
                Me._mainTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ItemMasterTableAdapter() As ItemMasterTableAdapter
            Get
                Return Me._itemMasterTableAdapter
            End Get
            Set
                Me._itemMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LedgerMasterTableAdapter() As LedgerMasterTableAdapter
            Get
                Return Me._ledgerMasterTableAdapter
            End Get
            Set
                Me._ledgerMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property HeadAllRptTableAdapter() As HeadAllRptTableAdapter
            Get
                Return Me._headAllRptTableAdapter
            End Get
            Set
                Me._headAllRptTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LedgerReportTableAdapter() As LedgerReportTableAdapter
            Get
                Return Me._ledgerReportTableAdapter
            End Get
            Set
                Me._ledgerReportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VoucherSettingsTableAdapter() As VoucherSettingsTableAdapter
            Get
                Return Me._voucherSettingsTableAdapter
            End Get
            Set
                Me._voucherSettingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CompanyTblTableAdapter() As CompanyTblTableAdapter
            Get
                Return Me._companyTblTableAdapter
            End Get
            Set
                Me._companyTblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UserPermissionsTableAdapter() As UserPermissionsTableAdapter
            Get
                Return Me._userPermissionsTableAdapter
            End Get
            Set
                Me._userPermissionsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UserSingleTableAdapter() As UserSingleTableAdapter
            Get
                Return Me._userSingleTableAdapter
            End Get
            Set
                Me._userSingleTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PmtRcptSingleTableAdapter() As PmtRcptSingleTableAdapter
            Get
                Return Me._pmtRcptSingleTableAdapter
            End Get
            Set
                Me._pmtRcptSingleTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RptGenTimeTblTableAdapter() As RptGenTimeTblTableAdapter
            Get
                Return Me._rptGenTimeTblTableAdapter
            End Get
            Set
                Me._rptGenTimeTblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ReportTittleTblTableAdapter() As ReportTittleTblTableAdapter
            Get
                Return Me._reportTittleTblTableAdapter
            End Get
            Set
                Me._reportTittleTblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ReportFromAndToTblTableAdapter() As ReportFromAndToTblTableAdapter
            Get
                Return Me._reportFromAndToTblTableAdapter
            End Get
            Set
                Me._reportFromAndToTblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ErgDatasTableAdapter() As ErgDatasTableAdapter
            Get
                Return Me._ergDatasTableAdapter
            End Get
            Set
                Me._ergDatasTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property BatchNoHeadTableAdapter() As BatchNoHeadTableAdapter
            Get
                Return Me._batchNoHeadTableAdapter
            End Get
            Set
                Me._batchNoHeadTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property GSTTableAdapter() As GSTTableAdapter
            Get
                Return Me._gSTTableAdapter
            End Get
            Set
                Me._gSTTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property AttachTableAdapter() As AttachTableAdapter
            Get
                Return Me._attachTableAdapter
            End Get
            Set
                Me._attachTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DiaryTableAdapter() As DiaryTableAdapter
            Get
                Return Me._diaryTableAdapter
            End Get
            Set
                Me._diaryTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SavePasswordTableAdapter() As SavePasswordTableAdapter
            Get
                Return Me._savePasswordTableAdapter
            End Get
            Set
                Me._savePasswordTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ManufacturerMasterTableAdapter() As ManufacturerMasterTableAdapter
            Get
                Return Me._manufacturerMasterTableAdapter
            End Get
            Set
                Me._manufacturerMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RackMasterTableAdapter() As RackMasterTableAdapter
            Get
                Return Me._rackMasterTableAdapter
            End Get
            Set
                Me._rackMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property EmployeeMasterTableAdapter() As EmployeeMasterTableAdapter
            Get
                Return Me._employeeMasterTableAdapter
            End Get
            Set
                Me._employeeMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DBVerTableAdapter() As DBVerTableAdapter
            Get
                Return Me._dBVerTableAdapter
            End Get
            Set
                Me._dBVerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property BarcodeTblTableAdapter() As BarcodeTblTableAdapter
            Get
                Return Me._barcodeTblTableAdapter
            End Get
            Set
                Me._barcodeTblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ItemMasterSettingsTableAdapter() As ItemMasterSettingsTableAdapter
            Get
                Return Me._itemMasterSettingsTableAdapter
            End Get
            Set
                Me._itemMasterSettingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ReBrandingTableAdapter() As ReBrandingTableAdapter
            Get
                Return Me._reBrandingTableAdapter
            End Get
            Set
                Me._reBrandingTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ServLocMasterTableAdapter() As ServLocMasterTableAdapter
            Get
                Return Me._servLocMasterTableAdapter
            End Get
            Set
                Me._servLocMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UnitConversionTableAdapter() As UnitConversionTableAdapter
            Get
                Return Me._unitConversionTableAdapter
            End Get
            Set
                Me._unitConversionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DressMasterTableAdapter() As DressMasterTableAdapter
            Get
                Return Me._dressMasterTableAdapter
            End Get
            Set
                Me._dressMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DressSizeeTableAdapter() As DressSizeeTableAdapter
            Get
                Return Me._dressSizeeTableAdapter
            End Get
            Set
                Me._dressSizeeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ScaleSettingsTableAdapter() As ScaleSettingsTableAdapter
            Get
                Return Me._scaleSettingsTableAdapter
            End Get
            Set
                Me._scaleSettingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property BillWiseSettleTableAdapter() As BillWiseSettleTableAdapter
            Get
                Return Me._billWiseSettleTableAdapter
            End Get
            Set
                Me._billWiseSettleTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBTableAdapter() As TBTableAdapter
            Get
                Return Me._tBTableAdapter
            End Get
            Set
                Me._tBTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property BVSettlementTableAdapter() As BVSettlementTableAdapter
            Get
                Return Me._bVSettlementTableAdapter
            End Get
            Set
                Me._bVSettlementTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ThmMainTableAdapter() As ThmMainTableAdapter
            Get
                Return Me._thmMainTableAdapter
            End Get
            Set
                Me._thmMainTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft."& _ 
            "VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VCNoteMasterTableAdapter() As VCNoteMasterTableAdapter
            Get
                Return Me._vCNoteMasterTableAdapter
            End Get
            Set
                Me._vCNoteMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As RPDataDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent))
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added))
            Else
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added))
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent))
            End If
            result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Deleted))
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function UpdateRows(ByVal dataSet As RPDataDataSet, ByVal state As Global.System.Data.DataViewRowState) As Integer
            Dim result As Integer = 0
            Dim rows() As Global.System.Data.DataRow
            If (Not (Me._categoryMasterTableAdapter) Is Nothing) Then
                rows = dataSet.CategoryMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._categoryMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._unitMasterTableAdapter) Is Nothing) Then
                rows = dataSet.UnitMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._unitMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._ledgerNamesMasterTableAdapter) Is Nothing) Then
                rows = dataSet.LedgerNamesMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._ledgerNamesMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._aCGroupMasterTableAdapter) Is Nothing) Then
                rows = dataSet.ACGroupMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._aCGroupMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._ledgerTypeMasterTableAdapter) Is Nothing) Then
                rows = dataSet.LedgerTypeMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._ledgerTypeMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._applicationSettingsTableAdapter) Is Nothing) Then
                rows = dataSet.ApplicationSettings.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._applicationSettingsTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._mainSingleTableAdapter) Is Nothing) Then
                rows = dataSet.MainSingle.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._mainSingleTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._mainLastINVTableAdapter) Is Nothing) Then
                rows = dataSet.MainLastINV.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._mainLastINVTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._pmrRcptMainTableAdapter) Is Nothing) Then
                rows = dataSet.PmrRcptMain.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._pmrRcptMainTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._invtitleTableAdapter) Is Nothing) Then
                rows = dataSet.Invtitle.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._invtitleTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._mainTableAdapter) Is Nothing) Then
                rows = dataSet.Main.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._mainTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._itemMasterTableAdapter) Is Nothing) Then
                rows = dataSet.ItemMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._itemMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._ledgerMasterTableAdapter) Is Nothing) Then
                rows = dataSet.LedgerMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._ledgerMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._headAllRptTableAdapter) Is Nothing) Then
                rows = dataSet.HeadAllRpt.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._headAllRptTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._ledgerReportTableAdapter) Is Nothing) Then
                rows = dataSet.LedgerReport.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._ledgerReportTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._voucherSettingsTableAdapter) Is Nothing) Then
                rows = dataSet.VoucherSettings.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._voucherSettingsTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._companyTblTableAdapter) Is Nothing) Then
                rows = dataSet.CompanyTbl.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._companyTblTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._userPermissionsTableAdapter) Is Nothing) Then
                rows = dataSet.UserPermissions.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._userPermissionsTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._userSingleTableAdapter) Is Nothing) Then
                rows = dataSet.UserSingle.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._userSingleTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._pmtRcptSingleTableAdapter) Is Nothing) Then
                rows = dataSet.PmtRcptSingle.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._pmtRcptSingleTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._rptGenTimeTblTableAdapter) Is Nothing) Then
                rows = dataSet.RptGenTimeTbl.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._rptGenTimeTblTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._reportTittleTblTableAdapter) Is Nothing) Then
                rows = dataSet.ReportTittleTbl.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._reportTittleTblTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._reportFromAndToTblTableAdapter) Is Nothing) Then
                rows = dataSet.ReportFromAndToTbl.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._reportFromAndToTblTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._ergDatasTableAdapter) Is Nothing) Then
                rows = dataSet.ErgDatas.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._ergDatasTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._batchNoHeadTableAdapter) Is Nothing) Then
                rows = dataSet.BatchNoHead.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._batchNoHeadTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._gSTTableAdapter) Is Nothing) Then
                rows = dataSet.GST.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._gSTTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._attachTableAdapter) Is Nothing) Then
                rows = dataSet.Attach.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._attachTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._diaryTableAdapter) Is Nothing) Then
                rows = dataSet.Diary.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._diaryTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._savePasswordTableAdapter) Is Nothing) Then
                rows = dataSet.SavePassword.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._savePasswordTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._manufacturerMasterTableAdapter) Is Nothing) Then
                rows = dataSet.ManufacturerMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._manufacturerMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._rackMasterTableAdapter) Is Nothing) Then
                rows = dataSet.RackMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._rackMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._employeeMasterTableAdapter) Is Nothing) Then
                rows = dataSet.EmployeeMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._employeeMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._dBVerTableAdapter) Is Nothing) Then
                rows = dataSet.DBVer.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._dBVerTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._barcodeTblTableAdapter) Is Nothing) Then
                rows = dataSet.BarcodeTbl.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._barcodeTblTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._itemMasterSettingsTableAdapter) Is Nothing) Then
                rows = dataSet.ItemMasterSettings.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._itemMasterSettingsTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._reBrandingTableAdapter) Is Nothing) Then
                rows = dataSet.ReBranding.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._reBrandingTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._servLocMasterTableAdapter) Is Nothing) Then
                rows = dataSet.ServLocMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._servLocMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._unitConversionTableAdapter) Is Nothing) Then
                rows = dataSet.UnitConversion.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._unitConversionTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._dressMasterTableAdapter) Is Nothing) Then
                rows = dataSet.DressMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._dressMasterTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._dressSizeeTableAdapter) Is Nothing) Then
                rows = dataSet.DressSizee.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._dressSizeeTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._scaleSettingsTableAdapter) Is Nothing) Then
                rows = dataSet.ScaleSettings.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._scaleSettingsTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._billWiseSettleTableAdapter) Is Nothing) Then
                rows = dataSet.BillWiseSettle.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._billWiseSettleTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._tBTableAdapter) Is Nothing) Then
                rows = dataSet.TB.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._tBTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._bVSettlementTableAdapter) Is Nothing) Then
                rows = dataSet.BVSettlement.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._bVSettlementTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._thmMainTableAdapter) Is Nothing) Then
                rows = dataSet.ThmMain.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._thmMainTableAdapter.Update(rows))
                End If
            End If
            If (Not (Me._vCNoteMasterTableAdapter) Is Nothing) Then
                rows = dataSet.VCNoteMaster.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._vCNoteMasterTableAdapter.Update(rows))
                End If
            End If
            Return result
        End Function
        
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

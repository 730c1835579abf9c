' Names the settings database's tables, columns, node roots, tab captions and grid headers as
' constants, and provides four lookup functions built on them. Get_DtableName turns a node path
' and a tab caption into a table name, a filter column and a filter value.
' Get_DtableName_KeyFields and Get_SettingOleDbTypeByTableName take such a table name and return
' its key columns and the OleDbType of its setting values. Get_FieldSizeBySettingOleDbType turns
' that type into a field size. The functions share no state. Get_DtableName and
' Get_DtableName_KeyFields report failure by returning False and log exceptions through
' _Debug.PrintError_.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports CommonCode
Imports CommonCode._Db_ConnectionStringCollectiom

Public Module DbSchema
    '**Contacts
    Public Const fldContactID As String = ""
    Public Const fldCompanyName As String = ""
    Public Const fldFName As String = ""
    Public Const fldLName As String = ""
    Public Const fldAddr1 As String = ""
    Public Const fldAddr2 As String = ""
    Public Const fldCity As String = ""
    Public Const fldState As String = ""
    Public Const fldZip As String = ""
    Public Const fldProvince As String = ""
    Public Const fldCountry As String = ""
    Public Const fldTel As String = ""
    Public Const fldFax As String = ""
    Public Const fldEmail As String = ""

    ''' <summary>
    ''' Panel table columns: seven description and seven service slots per panel row, numbered 1 to
    ''' 7, plus shared colour and state columns.
    ''' </summary>
    Public Const tblPanels As String = "Panels"
    Public Const fldPanelIndex As String = "PanelIndex"
    Public Const fldButtonDesc1 As String = "ButtonDesc1"
    Public Const fldButtonDesc2 As String = "ButtonDesc2"
    Public Const fldButtonDesc3 As String = "ButtonDesc3"
    Public Const fldButtonDesc4 As String = "ButtonDesc4"
    Public Const fldButtonDesc5 As String = "ButtonDesc5"
    Public Const fldButtonDesc6 As String = "ButtonDesc6"
    Public Const fldButtonDesc7 As String = "ButtonDesc7"
    Public Const fldButtonService1 As String = "ButtonService1"
    Public Const fldButtonService2 As String = "ButtonService2"
    Public Const fldButtonService3 As String = "ButtonService3"
    Public Const fldButtonService4 As String = "ButtonService4"
    Public Const fldButtonService5 As String = "ButtonService5"
    Public Const fldButtonService6 As String = "ButtonService6"
    Public Const fldButtonService7 As String = "ButtonService7"
    Public Const fldButtonsForeColor As String = "ForeColor"
    Public Const fldButtonsBackColor As String = "BackColor"
    Public Const fldPanelState As String = "PanelState"

    Public Const fldCarrierIndex As String = "CarrierIndex"

    Public Const fldSettingDisabled As String = "SettingDisabled"
    Public Const fldSettingDesc As String = "SettingDesc"
    Public Const fldSettingValue As String = "SettingValue"
    Public Const fldBaseCost As String = "BaseCost"
    Public Const fldSellPrice As String = "SellPrice"

    Public Const fldCarrierName As String = "CarrierName"
    Public Const fldServiceName As String = "ServiceName"
    Public Const fldSettingName As String = "SettingName"
    Public Const fldSettingID As String = "SettingID"
    Public Const fldCarrierID As String = "CarrierID"
    Public Const fldServiceID As String = "ServiceID"
    Public Const fldDisabled As String = "Disabled"
    ''' <summary>
    ''' This name begins with a digit, and several below contain spaces or a hyphen, so any SQL that
    ''' uses them as column names has to bracket them.
    ''' </summary>
    Public Const fld3rdPartyIns As String = "3rdPartyIns"
    Public Const fldServiceABBR As String = "ServiceABBR"
    Public Const fldServiceZoneTable As String = "ServiceZoneTable"
    Public Const fldServiceCode As String = "ServiceCode"
    Public Const fldServiceCommitment As String = "ServiceCommitment"
    Public Const fldLength As String = "Length"
    Public Const fldHeight As String = "Height"
    Public Const fldWidth As String = "Width"
    Public Const fldMaxLBs As String = "MaxLBs"
    Public Const fldProviderID As String = "ProviderID"
    Public Const fldProviderName As String = "ProviderName"
    Public Const fldProviderDesc As String = "ProviderDesc"
    Public Const fldTypeID As String = "TypeID"
    Public Const fldTypeName As String = "TypeName"
    Public Const fldTypeDesc As String = "TypeDesc"

    ''' <summary>
    ''' The two String names are captions, while the constants from fldDeclaredValueGround on are
    ''' Integer values rather than column-name strings despite the fld prefix.
    ''' </summary>
    Public Const fldDecValGrd As String = "Declared Value (Ground)"
    Public Const fldDecValAir As String = "Declared Value (Air)"
    Public Const fldDeclaredValueGround As Integer = 37
    Public Const fldDeclaredValueAir As Integer = 36
    Public Const fldFreeCoverageUptoAmount As Integer = 55
    Public Const fldChargeMinimumUptoAmount As Integer = 56
    Public Const fldMinimumCostCharge As Integer = 57
    Public Const fldChargeForEachAdditionalAmount As Integer = 58
    Public Const fldCostChargePerAdditionalAmount As Integer = 59
    Public Const fldMaximumCoverageUptoAmount As Integer = 60

    ''' <summary>
    ''' Several of these setting names contain spaces or a hyphen, so they cannot be used as bare
    ''' SQL identifiers.
    ''' </summary>
    Public Const tblIntegrationSettings As String = "IntegrationSettings"
    Public Const fldEndiciaRequesterID As String = "RequesterID"
    Public Const fldEndiciaAccountID As String = "AccountID"
    Public Const fldEndiciaPassPhrase As String = "Pass Phrase"
    Public Const fldEndiciaCustomerID As String = "Partner-CustomerID"
    Public Const fldEndiciaPickupLocation As String = "Pickup Location"

    '********************************************************************
    Public Const nodeCarrierSetup As String = "CarrierSetup"
    ''' <summary>
    ''' Together with nodeCarrierSetup, these are the root values Get_DtableName compares with
    ''' nodePath(0); only the carrier root leads to a table.
    ''' </summary>
    Public Const nodeProgramSetup As String = "ProgramSetup"
    Public Const nodeUserSetup As String = "UserSetup"

    Public Const fldGroupID As String = "GroupID"
    Public Const fldGroupName As String = "GroupName"

    Public Const grpCarrier As String = "Carrier"
    Public Const grpService As String = "Carrier Service"
    Public Const grpProgram As String = "Program"
    Public Const grpUser As String = "User"

    Public Const fldTabID As String = "TabID"
    Public Const fldTabName As String = "TabName"

    ''' <summary>
    ''' Get_DtableName matches tabName against these captions exactly. The Ground, Air, Domestic,
    ''' International, Discounts and Profit Markups tabs have no case there, so those tabs make it
    ''' return False.
    ''' </summary>
    Public Const tabCarrierSetup As String = "Carriers"
    Public Const tabServiceSetup As String = "Services"
    Public Const tabGeneralSetup As String = "Account Setup"
    Public Const tabOnOffOptions As String = "On/Off Options"
    Public Const tabProfitMarkups As String = "Profit Markups"
    Public Const tabInsurance As String = "Insurance"
    Public Const tabGround As String = "Ground"
    Public Const tabAir As String = "Air"
    Public Const tabDomestic As String = "Domestic"
    Public Const tabInternational As String = "International"
    Public Const tabDiscounts As String = "Discounts"
    Public Const tabFeesAndServices As String = "Fees & Services"
    Public Const tabIntegrations As String = "Integrations"

    Public Const tabPackaging As String = "Packaging"

    ''' <summary>
    ''' Table names returned by Get_DtableName and accepted by the key-field and type lookups;
    ''' "Carriers" is both this table name and the tabCarrierSetup caption.
    ''' </summary>
    Public Const tblCarriers As String = "Carriers"
    Public Const tblCarrierServices As String = "CarrierServices"
    Public Const tblCarrierSetupValues As String = "CarrierSetupValues"
    Public Const tblCarrierOnOffValues As String = "CarrierOnOffValues"
    Public Const tblCarrierFeeValues As String = "CarrierFeeValues"
    Public Const tblCarrierDeclaredValues As String = "CarrierDeclaredValues"
    Public Const tblCarrierDeclaredValues_Tabs As String = "CarrierDeclaredValues_Tabs"
    Public Const tblCarrierDeclaredValues_3rd As String = "CarrierDeclaredValues_3rd"
    Public Const tblCarrierDeclaredValues_3rdTabs As String = "CarrierDeclaredValues_3rdTabs"
    Public Const tblCarrierIntegrationValues As String = "CarrierIntegrationValues"
    Public Const tblCarrierPackagingValues As String = "CarrierPackagingValues"

    ''' <summary>
    ''' Service-level tables, chosen only when the node path is one level deeper than a carrier,
    ''' i.e. upper bound 2.
    ''' </summary>
    Public Const tblServiceOnOffValues As String = "CarrierServiceOnOffValues"
    Public Const tblServiceFeeValues As String = "CarrierServiceFeeValues"

    ''' <summary>
    ''' Grid header captions, which differ from the matching column names (for example "Max lbs"
    ''' against "MaxLBs"), so grid columns cannot be looked up by field name.
    ''' </summary>
    Public Const dgvCarrierNameColumn As String = "Carrier Name"
    Public Const dgvServiceNameColumn As String = "Service Name"

    Public Const dgvDisabledColumn As String = "Disabled"
    Public Const dgv3rdPartyInsColumn As String = "3rd Party Ins"
    Public Const dgvBrowseButton As String = "..."
    Public Const dgvPercentColumn As String = "Markup"
    Public Const dgvBaseCostColumn As String = "Base Cost"
    Public Const dgvSellPriceColumn As String = "Sell Price"

    Public Const dgvSettingNameColumn As String = "Setting Name"
    Public Const dgvSettingValueColumn As String = "Setting Value"
    Public Const dgvMaxLBsColumn As String = "Max lbs"

    ''' <summary>
    ''' Uses nodePath(0) to choose the root, tabName to choose the tab, and the path's upper bound
    ''' as the depth. The depth must match the tab: 0 for the carrier list, 1 for a carrier node,
    ''' and 2 for a service node on the on/off and fee tabs. The result is True only when a table
    ''' was chosen.
    ''' </summary>
    Public Function Get_DtableName(ByVal nodePath As String(), ByVal tabName As String, ByRef retDtableName As String _
                                    , ByRef filterName As String, ByRef filterValue As String) As Boolean
        ' Cleared first so that the closing length test tells whether any branch matched;
        ' filterName is not cleared and keeps its incoming value when nothing matches.
        retDtableName = String.Empty
        Try
            ' An empty nodePath throws here; the Catch logs it and the function returns the
            ' default False.
            Select Case nodePath(0)
                Case nodeCarrierSetup
                    Select Case tabName
                        Case tabCarrierSetup
                            With nodePath
                                ' Example: nodePath {"CarrierSetup"} with tab "Carriers" has upper
                                ' bound 0 and yields Carriers filtered on CarrierName. The same
                                ' tab with a deeper path matches no case and returns False.
                                Select Case .GetUpperBound(0)
                                    Case 0
                                        retDtableName = tblCarriers
                                        filterName = fldCarrierName
                                End Select
                            End With
                        Case tabServiceSetup
                            With nodePath
                                Select Case .GetUpperBound(0)
                                    Case 1
                                        retDtableName = tblCarrierServices
                                        filterName = fldCarrierName
                                End Select
                            End With
                        Case tabGeneralSetup
                            With nodePath
                                Select Case .GetUpperBound(0)
                                    Case 1
                                        retDtableName = tblCarrierSetupValues
                                        filterName = fldCarrierName
                                End Select
                            End With
                        Case tabOnOffOptions
                            With nodePath

                                ' Example: {"CarrierSetup", carrier, service} has upper bound 2,
                                ' so it selects CarrierServiceOnOffValues filtered on ServiceName;
                                ' {"CarrierSetup", carrier} selects CarrierOnOffValues filtered on
                                ' CarrierName.
                                Select Case .GetUpperBound(0)
                                    Case 1
                                        retDtableName = tblCarrierOnOffValues
                                        filterName = fldCarrierName
                                    Case 2
                                        retDtableName = tblServiceOnOffValues
                                        filterName = fldServiceName
                                End Select
                            End With
                        Case tabFeesAndServices
                            With nodePath

                                Select Case .GetUpperBound(0)
                                    Case 1
                                        retDtableName = tblCarrierFeeValues
                                        filterName = fldCarrierName
                                    Case 2
                                        retDtableName = tblServiceFeeValues
                                        filterName = fldServiceName
                                End Select
                            End With
                        Case tabInsurance
                            With nodePath
                                Select Case .GetUpperBound(0)
                                    Case 1
                                        retDtableName = tblCarrierDeclaredValues
                                        filterName = fldCarrierName
                                End Select
                            End With
                        Case tabPackaging
                            With nodePath

                                Select Case .GetUpperBound(0)
                                    Case 1
                                        retDtableName = tblCarrierPackagingValues
                                        filterName = fldCarrierName
                                End Select
                            End With

                        Case tabIntegrations
                            With nodePath

                                Select Case .GetUpperBound(0)
                                    Case 1
                                        retDtableName = tblCarrierIntegrationValues
                                        filterName = fldCarrierName
                                End Select
                            End With
                    End Select
                ' Program and user roots map to no table, so for them the function returns False
                ' although filterValue is still set below.
                Case nodeProgramSetup

                Case nodeUserSetup
            End Select

            ' The filter value is always the last path element: the carrier or service name at
            ' depth 1 or 2, and the root text itself at depth 0.
            filterValue = nodePath(nodePath.GetUpperBound(0))
            Return 0 < retDtableName.Length
        Catch ex As Exception
            ' No Return follows, so after an exception the function yields False, and
            ' retDtableName is left empty unless the failure came after a table was chosen.
            _Debug.PrintError_({"DbSchema.Get_DtableName(): " & ex.Message})
        End Try
    End Function

    ''' <summary>
    ''' Maps an OleDbType value, passed as an Integer, to a field size: Boolean 1, Integer 4, Double
    ''' 8. VarChar and every unlisted type give 255. Example: CarrierFeeValues maps to Double in
    ''' Get_SettingOleDbTypeByTableName, giving 8 here.
    ''' </summary>
    Public Function Get_FieldSizeBySettingOleDbType(ByVal settingOleDbType As Integer) As Integer

        Select Case settingOleDbType
            Case Data.OleDb.OleDbType.Boolean
                Return 1
            Case Data.OleDb.OleDbType.Integer
                Return 4
            Case Data.OleDb.OleDbType.Double
                Return 8
            Case Data.OleDb.OleDbType.VarChar
                Return 255
            Case Else
                Return 255
        End Select

    End Function

    ''' <summary>
    ''' Tables not listed here, such as setup and integration tables, are treated as VarChar.
    ''' </summary>
    Public Function Get_SettingOleDbTypeByTableName(ByVal tableName As String) As System.Data.OleDb.OleDbType
        Select Case tableName

            ' Carrier and service list tables and the on/off tables hold Boolean setting values.
            Case tblCarriers, tblCarrierServices, tblCarrierOnOffValues, tblServiceOnOffValues
                Return System.Data.OleDb.OleDbType.Boolean

            ' Packaging, fee and declared-value tables hold Double setting values, for both
            ' carrier-level and service-level fees.
            Case tblCarrierPackagingValues, tblCarrierFeeValues, tblServiceFeeValues, tblCarrierDeclaredValues
                Return System.Data.OleDb.OleDbType.Double
            Case Else
                Return System.Data.OleDb.OleDbType.VarChar
        End Select

    End Function

    ''' <summary>
    ''' Sets keyField1 from the table's level: CarrierID for carrier tables, ServiceID for service
    ''' tables. keyField2 is always SettingID, even when the result is False. Example:
    ''' CarrierServiceFeeValues yields ServiceID and SettingID and returns True.
    ''' </summary>
    Public Function Get_DtableName_KeyFields(ByVal dtableName As String, ByRef keyField1 As String, ByRef keyField2 As String) As Boolean
        keyField1 = String.Empty
        keyField2 = fldSettingID
        Try
            Select Case dtableName
                ' CarrierDeclaredValues is also keyed by TypeID, which Update_CarrierSettings adds.
                Case tblCarriers, tblCarrierSetupValues, tblCarrierOnOffValues, tblCarrierFeeValues, tblCarrierPackagingValues, tblCarrierIntegrationValues, tblCarrierDeclaredValues
                    keyField1 = fldCarrierID
                Case tblCarrierServices, tblServiceOnOffValues, tblServiceFeeValues
                    keyField1 = fldServiceID
                ' "UserSetup" is a node root rather than a table, and this case sets nothing, so
                ' it returns False like any unknown name.
                Case nodeUserSetup

            End Select
            ' A name outside every case leaves keyField1 empty, so this returns False.
            Return 0 < keyField1.Length
        Catch ex As Exception
            ' No Return follows, so an exception makes the function return False with keyField1
            ' possibly still empty.
            _Debug.PrintError_({"DbSchema.Get_DtableName_KeyFields(): " & ex.Message})
        End Try
    End Function


End Module

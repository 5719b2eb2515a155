Imports Migrator.Framework

''' <summary>
''' The Migration(1000) attribute registers this class with Migrator.Framework as schema version
''' 1000. The runner calls Up when it moves a database to this version or past it, and Down when it
''' rolls back below it. Up also writes the same number, as the string '1000', into
''' DefaultFieldValues, so the stored version and the attribute stay in step.
''' </summary>
<Migration(1000)> _
Public Class script1000 : Inherits Migration

    ''' <summary>
    ''' The steps run in an order the data relies on. First the type of
    ''' ClientInsurancePolicies.CPolAcceptAssign changes: its default is dropped, the column is
    ''' altered, and a named default is added back. Then new columns and tables are created. Only
    ''' after that are rows seeded or rewritten, because those statements write to columns that
    ''' don't exist until the earlier steps have run. The version bump comes last.
    ''' </summary>
    Public Overrides Sub Up()
        'Drop the default constraint on CpolAcceptAssign
        Dim strContraintName As String
        ' Builds a lookup over SQL Server's compatibility views. SysObjects rows for constraints
        ' are joined to their owning user table (XType 'U') through Parent_Obj. sysconstraints
        ' maps each constraint to a column id, and SysColumns matches that id within the same
        ' table. Only column 0, the constraint name, is read; the table and column names just
        ' label the output. The lookup is needed because a default created without an explicit
        ' name gets a generated name that can differ from one database to another.
        Dim strSQL As String = "Select SysObjects.[Name] As [Contraint Name] ,Tab.[Name] as [Table Name],Col.[Name] As [Column Name]"
        strSQL = strSQL & " From SysObjects Inner Join (Select [Name],[ID] From SysObjects Where XType = 'U') As Tab"
        strSQL = strSQL & " On Tab.[ID] = Sysobjects.[Parent_Obj] "
        strSQL = strSQL & " Inner Join sysconstraints On sysconstraints.Constid = Sysobjects.[ID] "
        strSQL = strSQL & " Inner Join SysColumns Col On Col.[ColID] = sysconstraints.[ColID] And Col.[ID] = Tab.[ID]"
        strSQL = strSQL & " where Tab.[Name] ='ClientInsurancePolicies' and Col.[Name]='CpolAcceptAssign'"
        ' ExecuteQuery returns an open reader on the migration's connection. It has to be closed
        ' before the next command is sent.
        Dim dr As IDataReader = Database.ExecuteQuery(strSQL)
        strContraintName = Nothing
        ' Each row read overwrites strContraintName, so the name kept is the one from the last
        ' row. When nothing matches, the name stays Nothing and the drop below is skipped. The
        ' same script can then run against a database where the column has no default.
        While dr.Read
            strContraintName = dr.GetString(0)
        End While
        ' Closed here, before the ALTER statements, because the connection can't run another
        ' command while this reader is still open on it.
        dr.Close()
        If (strContraintName IsNot Nothing) Then
            ' The default must be gone before the ALTER COLUMN below, because SQL Server rejects a
            ' type change on a column that a default constraint is bound to. The name sits in
            ' brackets, so a generated name with unusual characters is still a valid identifier.
            Database.ExecuteNonQuery("ALTER TABLE [dbo].[ClientInsurancePolicies] DROP CONSTRAINT [" & strContraintName & "]")
        End If

        Database.ExecuteNonQuery("ALTER TABLE [dbo].[ClientInsurancePolicies] ALTER COLUMN [CPolAcceptAssign] [varchar] (1) NULL")
        ' Puts the default back under a fixed name instead of a generated one. Because the column
        ' is now varchar, an insert that leaves the column out gets the integer 0 converted to the
        ' character '0'.
        Database.ExecuteNonQuery("ALTER TABLE [dbo].[ClientInsurancePolicies] ADD CONSTRAINT [DF__ClientIns__CPolAccAssnConstr] DEFAULT ((0)) FOR [CPolAcceptAssign]")


        Database.AddColumn("ClientTransactions", "ClaimSubmStatus", DbType.Int16, ColumnProperty.Null)

        'Company table changes
        Database.AddColumn("Company", "CompanyID", DbType.Int32, ColumnProperty.Identity)
        ' The CompanyID column added just above is an identity. SQL Server numbers existing
        ' Company rows as well as new ones, so no update is needed to fill it. The columns here
        ' are nullable strings with fixed widths: 20 for CompOrgNPI, 14 for the phone, 100 for the
        ' FTP host, and 50 each for the FTP user and password.
        Database.AddColumn("Company", "CompOrgNPI", DbType.String, 20, ColumnProperty.Null)
        Database.AddColumn("Company", "CompServicePhone", DbType.String, 14, ColumnProperty.Null)
        Database.AddColumn("Company", "CompFTPHost", DbType.String, 100, ColumnProperty.Null)
        Database.AddColumn("Company", "CompFTPPass", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Company", "CompFTPUser", DbType.String, 50, ColumnProperty.Null)

        'ProviderInsuranceIDs table changes
        Database.AddColumn("ProviderInsuranceIDs", "AllInsurances", DbType.Int32, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "CommercialNum", DbType.String, 20, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "LocationNum", DbType.String, 20, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "StateLicNum", DbType.String, 20, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvUPINNum", DbType.String, 20, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillNameSetting", DbType.String, 1, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillNPISetting", DbType.String, 1, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillTaxIDSetting", DbType.String, 1, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillAddrSetting", DbType.String, 1, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvPayToAddrSetting", DbType.String, 1, ColumnProperty.Null)
        ' The ProvBillOther* and ProvPayTo* columns keep an alternate billing identity and pay-to
        ' address per row. Zip widths differ between the groups: 50 for ProvBillOtherZip and 10
        ' for ProvPayToZip.
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherFName", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherLName", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherAddr1", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherAddr2", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherCity", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherState", DbType.String, 2, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherZip", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherPhone", DbType.String, 14, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvPayToAddr1", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvPayToAddr2", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvPayToCity", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvPayToState", DbType.String, 2, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvPayToZip", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvPayToPhone", DbType.String, 14, ColumnProperty.Null)
        ' Only this table gets the other-NPI and other-tax-ID columns, plus both phone columns.
        ' The Providers additions below have none of these five.
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherNPI", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherTaxIDType", DbType.Int16, ColumnProperty.Null)
        Database.AddColumn("ProviderInsuranceIDs", "ProvBillOtherTaxID", DbType.String, 20, ColumnProperty.Null)

        'Providers table changes
        Database.AddColumn("Providers", "ProvBillNameSetting", DbType.String, 1, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillNPISetting", DbType.String, 1, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillTaxIDSetting", DbType.String, 1, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillAddressSetting", DbType.String, 1, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvPayToSetting", DbType.String, 1, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillOtherFName", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillOtherLName", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillOtherAddr1", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillOtherAddr2", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillOtherCity", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillOtherState", DbType.String, 2, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvBillOtherZip", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvPayToAddr1", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvPayToAddr2", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvPayToCity", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvPayToState", DbType.String, 2, ColumnProperty.Null)
        Database.AddColumn("Providers", "ProvPayToZip", DbType.String, 10, ColumnProperty.Null)


        ' This is the top of the electronic-claim tables, which form a chain of parent keys:
        ' Interkey, then EClaimFuncGroup.Interkey, then Groupkey in EClaimHeader, then Headerkey
        ' in EClaimBillingInfo, then BillingKey in EClaimSubscriberInfo. Each key column is an
        ' identity, so the database assigns it. No foreign keys are declared, so a child row is
        ' linked only by the key value the writing code stores in it.
        Database.AddTable("EClaimInterchange", _
           New Column("Interkey", DbType.Int32, ColumnProperty.Identity), _
           New Column("AuthQlfr", DbType.String, 50, ColumnProperty.Null), _
           New Column("AuthInfo", DbType.String, 15, ColumnProperty.Null), _
           New Column("SecurQlfr", DbType.String, 2, ColumnProperty.Null), _
           New Column("SecurInfo", DbType.String, 15, ColumnProperty.Null), _
           New Column("SenderID", DbType.String, 15, ColumnProperty.Null), _
           New Column("SenderQlfr", DbType.String, 2, ColumnProperty.Null), _
           New Column("ReceiverID", DbType.String, 15, ColumnProperty.Null), _
           New Column("ReceiverQlfr", DbType.String, 50, ColumnProperty.Null), _
           New Column("ControlNo", DbType.String, 10, ColumnProperty.Null), _
           New Column("AckReq", DbType.String, 2, ColumnProperty.Null), _
           New Column("UsageInd", DbType.String, 2, ColumnProperty.Null), _
           New Column("DateCreated", DbType.DateTime, ColumnProperty.Null))

        ' A child of EClaimInterchange through Interkey. Its own Groupkey identity is the value
        ' that EClaimHeader rows store to point back at it.
        Database.AddTable("EClaimFuncGroup", _
         New Column("Groupkey", DbType.Int32, ColumnProperty.Identity), _
         New Column("Interkey", DbType.Int32, ColumnProperty.Null), _
         New Column("FuncID", DbType.String, 50, ColumnProperty.Null), _
         New Column("SenderCode", DbType.String, 50, ColumnProperty.Null), _
         New Column("ReceiverCode", DbType.String, 50, ColumnProperty.Null), _
         New Column("ControlNo", DbType.String, 50, ColumnProperty.Null))

        ' Holds receiver and submitter details for one header. Its Headerkey identity is what
        ' EClaimBillingInfo rows carry as their parent.
        Database.AddTable("EClaimHeader", _
         New Column("Headerkey", DbType.Int32, ColumnProperty.Identity), _
         New Column("Groupkey", DbType.Int32, ColumnProperty.Null), _
         New Column("ReceiverCompanyName", DbType.String, 50, ColumnProperty.Null), _
         New Column("ReceiverCode", DbType.String, 50, ColumnProperty.Null), _
         New Column("SubmitterCompanyName", DbType.String, 50, ColumnProperty.Null), _
         New Column("SubmitterCode", DbType.String, 50, ColumnProperty.Null), _
         New Column("SubmitterContactName", DbType.String, 50, ColumnProperty.Null), _
         New Column("SubmitterContactQual", DbType.String, 50, ColumnProperty.Null), _
         New Column("SubmitterContactNumber", DbType.String, 50, ColumnProperty.Null), _
         New Column("SubmitterContactExt", DbType.String, 50, ColumnProperty.Null))

        ' One row per billing block under a header, found through Headerkey. The three OT* integer
        ' columns are nullable, plain integers and not identities. The Bill* and PayTo* strings
        ' are all 50 wide, and EClaimSubscriberInfo rows point back through Billingkey.
        Database.AddTable("EClaimBillingInfo", _
         New Column("Billingkey", DbType.Int32, ColumnProperty.Identity), _
         New Column("Headerkey", DbType.Int32, ColumnProperty.Null), _
         New Column("OTBillProvID", DbType.Int32, ColumnProperty.Null), _
         New Column("OTRendProvID", DbType.Int32, ColumnProperty.Null), _
         New Column("OTDestPayerID", DbType.Int32, ColumnProperty.Null), _
         New Column("BillQlfr", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillCompanyName", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillProvFirstName", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillProvLastName", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillNPI", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillTaxIDType", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillTaxID", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillAddress1", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillAddress2", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillCity", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillState", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillZip", DbType.String, 50, ColumnProperty.Null), _
         New Column("PayToQlfr", DbType.String, 50, ColumnProperty.Null), _
         New Column("PayToAddress1", DbType.String, 50, ColumnProperty.Null), _
         New Column("PayToAddress2", DbType.String, 50, ColumnProperty.Null), _
         New Column("PayToCity", DbType.String, 50, ColumnProperty.Null), _
         New Column("PayToState", DbType.String, 50, ColumnProperty.Null), _
         New Column("PayToZip", DbType.String, 50, ColumnProperty.Null), _
         New Column("BillTaxonomy", DbType.String, 50, ColumnProperty.Null))

        ' A child of EClaimBillingInfo through BillingKey. The subscriber's DOB is a DateTime,
        ' while gender, SSN and the payer and policy fields are strings. PolType and
        ' PolMedicareTypeCode are limited to 2 characters and PolSecIDType to 10. Both
        ' EClaimDependentInfo and EClaimDetails point back through Subscriberkey.
        Database.AddTable("EClaimSubscriberInfo", _
          New Column("Subscriberkey", DbType.Int32, ColumnProperty.Identity), _
          New Column("BillingKey", DbType.Int32, ColumnProperty.Null), _
          New Column("OTDestPolID", DbType.Int32, ColumnProperty.Null), _
          New Column("PatRelToSubscriber", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubFirstName", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubLastName", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubMiddle", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubAddress1", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubAddress2", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubCity", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubState", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubZip", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubDOB", DbType.DateTime, ColumnProperty.Null), _
          New Column("SubGender", DbType.String, 50, ColumnProperty.Null), _
          New Column("SubSSN", DbType.String, 50, ColumnProperty.Null), _
          New Column("PayerName", DbType.String, 50, ColumnProperty.Null), _
          New Column("PayerAddr1", DbType.String, 50, ColumnProperty.Null), _
          New Column("PayerAddr2", DbType.String, 50, ColumnProperty.Null), _
          New Column("PayerCity", DbType.String, 50, ColumnProperty.Null), _
          New Column("PayerState", DbType.String, 50, ColumnProperty.Null), _
          New Column("PayerZip", DbType.String, 50, ColumnProperty.Null), _
          New Column("NationalPayerID", DbType.String, 50, ColumnProperty.Null), _
          New Column("PayerSecIDValues", DbType.String, 50, ColumnProperty.Null), _
          New Column("PolType", DbType.String, 2, ColumnProperty.Null), _
          New Column("PolGroupNo", DbType.String, 50, ColumnProperty.Null), _
          New Column("PolGroupName", DbType.String, 50, ColumnProperty.Null), _
          New Column("PolMedicareTypeCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("PolClaimFilingInd", DbType.String, 50, ColumnProperty.Null), _
          New Column("PolMemberID", DbType.String, 50, ColumnProperty.Null), _
          New Column("PropCasClaimNum", DbType.String, 50, ColumnProperty.Null), _
          New Column("BillProvSecIDValues", DbType.String, 50, ColumnProperty.Null), _
          New Column("PolSecID", DbType.String, 50, ColumnProperty.Null), _
          New Column("PolSecIDType", DbType.String, 10, ColumnProperty.Null))


        ' An optional child of a subscriber through SubscriberKey. It has the same name, address,
        ' DOB, gender and SSN layout as the subscriber, with Dep* names.
        Database.AddTable("EClaimDependentInfo", _
          New Column("DependentKey", DbType.Int32, ColumnProperty.Identity), _
          New Column("SubscriberKey", DbType.Int32, ColumnProperty.Null), _
          New Column("OTClientID", DbType.Int32, ColumnProperty.Null), _
          New Column("PatRelToSubscriber", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepFirstName", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepLastName", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepMiddle", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepAddress1", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepAddress2", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepCity", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepState", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepZip", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepDOB", DbType.DateTime, ColumnProperty.Null), _
          New Column("DepGender", DbType.String, 50, ColumnProperty.Null), _
          New Column("DepSSN", DbType.String, 50, ColumnProperty.Null))


        ' Each claim row refers to a subscriber and, through DependentKey, to a dependent; either
        ' key is nullable. The Other* columns keep a second subscriber and payer on the same row
        ' instead of in a separate table. DiagnosisCode1–4 are 10 wide. The three Exclud* Int16
        ' columns are nullable, and EClaimServiceInfo lines point back through Claimskey.
        Database.AddTable("EClaimDetails", _
          New Column("Claimskey", DbType.Int32, ColumnProperty.Identity), _
          New Column("Subscriberkey", DbType.Int32, ColumnProperty.Null), _
          New Column("DependentKey", DbType.Int32, ColumnProperty.Null), _
          New Column("OTOtherPolID", DbType.Int32, ColumnProperty.Null), _
          New Column("PatientAccountNo", DbType.String, 50, ColumnProperty.Null), _
          New Column("PlaceOfServiceCode", DbType.String, 50, ColumnProperty.Null), _
          New Column("ClaimFreqCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("ClaimRefNumber", DbType.String, 50, ColumnProperty.Null), _
          New Column("ProviderAssignmentCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("BenefitAssignmentCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("ReleaseOfInfoCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("PatSignSourceCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("AccidentIndCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("AccidentState", DbType.String, 2, ColumnProperty.Null), _
          New Column("SpecialProgramCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("LastSeenDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("CurrentIllnessDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("AdmissionDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("DischargeDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("ClaimSupplementalInfoCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("ContractInfoCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("ServAuthExcpCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("PriorAuthNumber", DbType.String, 50, ColumnProperty.Null), _
          New Column("DiagnosisCode1", DbType.String, 10, ColumnProperty.Null), _
          New Column("DiagnosisCode2", DbType.String, 10, ColumnProperty.Null), _
          New Column("DiagnosisCode3", DbType.String, 10, ColumnProperty.Null), _
          New Column("DiagnosisCode4", DbType.String, 10, ColumnProperty.Null), _
          New Column("ReferringType", DbType.String, 2, ColumnProperty.Null), _
          New Column("ReferringName", DbType.String, 100, ColumnProperty.Null), _
          New Column("ReferringNPI", DbType.String, 50, ColumnProperty.Null), _
          New Column("ReferringSecIDType", DbType.String, 2, ColumnProperty.Null), _
          New Column("ReferringSecID", DbType.String, 50, ColumnProperty.Null), _
          New Column("RenderingLastname", DbType.String, 50, ColumnProperty.Null), _
          New Column("RenderingFirstname", DbType.String, 50, ColumnProperty.Null), _
          New Column("RenderingNPI", DbType.String, 50, ColumnProperty.Null), _
          New Column("RenderingTaxonomy", DbType.String, 50, ColumnProperty.Null), _
          New Column("RenderingID", DbType.String, 50, ColumnProperty.Null), _
          New Column("RenderingSecIDValues", DbType.String, 200, ColumnProperty.Null), _
          New Column("ExcludRendering", DbType.Int16, ColumnProperty.Null), _
          New Column("ExcludRendTaxonomy", DbType.Int16, ColumnProperty.Null), _
          New Column("ExcludRendSecID", DbType.Int16, ColumnProperty.Null), _
          New Column("FacilityName", DbType.String, 50, ColumnProperty.Null), _
          New Column("FacilityNPI", DbType.String, 50, ColumnProperty.Null), _
          New Column("FacilityAddr1", DbType.String, 50, ColumnProperty.Null), _
          New Column("FacilityAddr2", DbType.String, 50, ColumnProperty.Null), _
          New Column("FacilityCity", DbType.String, 50, ColumnProperty.Null), _
          New Column("FacilityState", DbType.String, 50, ColumnProperty.Null), _
          New Column("FacilityZip", DbType.String, 50, ColumnProperty.Null), _
          New Column("FacilitySecIDType", DbType.String, 50, ColumnProperty.Null), _
          New Column("FacilitySecID", DbType.String, 50, ColumnProperty.Null), _
          New Column("SupvProvLastName", DbType.String, 50, ColumnProperty.Null), _
          New Column("SupvProvFirstName", DbType.String, 50, ColumnProperty.Null), _
          New Column("SupvProvMiddle", DbType.String, 50, ColumnProperty.Null), _
          New Column("SupvProvNPI", DbType.String, 50, ColumnProperty.Null), _
          New Column("SupvProvSecIDType", DbType.String, 50, ColumnProperty.Null), _
          New Column("SupvProvSecID", DbType.String, 50, ColumnProperty.Null), _
          New Column("PatRelToOtherSubscriber", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubFirstName", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubLastName", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubMiddle", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubAddress1", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubAddress2", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubCity", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubState", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubZip", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubDOB", DbType.DateTime, ColumnProperty.Null), _
          New Column("OtherSubGender", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherSubSSN", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPayerName", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPayerAddr1", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPayerAddr2", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPayerCity", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPayerState", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPayerZip", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherNationalPayerID", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPayerSecIDValues", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPolType", DbType.String, 2, ColumnProperty.Null), _
          New Column("OtherPolGroupNo", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPolGroupName", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPolMedicareTypeCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("OtherPolClaimFilingInd", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPolMemberID", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherProviderAssignmentCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("OtherBenefitAssignmentCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("OtherReleaseOfInfoCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("OtherPatSignSourceCode", DbType.String, 2, ColumnProperty.Null), _
          New Column("OtherRendSecIDValues", DbType.String, 200, ColumnProperty.Null), _
          New Column("OtherPayerRemitDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("OtherPolSecID", DbType.String, 50, ColumnProperty.Null), _
          New Column("OtherPolSecIDType", DbType.String, 10, ColumnProperty.Null))


        ' Service lines for a claim, found through Claimskey. The four amount columns use the
        ' Currency type, ServiceUnits is a 50-character string rather than a number, and
        ' DiagCodePointer1–4 sit beside the four DiagnosisCode columns of the parent claim.
        Database.AddTable("EClaimServiceInfo", _
          New Column("ServiceInfokey", DbType.Int32, ColumnProperty.Identity), _
          New Column("Claimskey", DbType.Int32, ColumnProperty.Null), _
          New Column("OTDistID", DbType.Int32, ColumnProperty.Null), _
          New Column("ProcedureCode", DbType.String, 50, ColumnProperty.Null), _
          New Column("ProcedureModifier", DbType.String, 50, ColumnProperty.Null), _
          New Column("ServiceAmount", DbType.Currency, ColumnProperty.Null), _
          New Column("ServiceUnits", DbType.String, 50, ColumnProperty.Null), _
          New Column("PlaceOfService", DbType.String, 50, ColumnProperty.Null), _
          New Column("TypeOfService", DbType.String, 50, ColumnProperty.Null), _
          New Column("DiagCodePointer1", DbType.String, 50, ColumnProperty.Null), _
          New Column("DiagCodePointer2", DbType.String, 50, ColumnProperty.Null), _
          New Column("DiagCodePointer3", DbType.String, 50, ColumnProperty.Null), _
          New Column("DiagCodePointer4", DbType.String, 50, ColumnProperty.Null), _
          New Column("EmergencyInd", DbType.String, 2, ColumnProperty.Null), _
          New Column("EPSDTInd", DbType.String, 2, ColumnProperty.Null), _
          New Column("ServiceDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("OtherPayerNetDue", DbType.Currency, ColumnProperty.Null), _
          New Column("OtherPayerAmountPaid", DbType.Currency, ColumnProperty.Null), _
          New Column("PatNetDue", DbType.Currency, ColumnProperty.Null), _
          New Column("PatAmountPaid", DbType.Currency, ColumnProperty.Null))

        ' The parent of the paper-claim tables. PaperClaimBilling rows point to it through
        ' HeaderKey, and BatchDate is its only data column.
        Database.AddTable("PaperClaimHeader", _
          New Column("HeaderKey", DbType.Int32, ColumnProperty.Identity), _
          New Column("BatchDate", DbType.DateTime, ColumnProperty.Null))

        ' One row per paper claim under a header. The bx* columns are mostly nullable strings,
        ' with DateTime for dates and Currency for bx20LabCharges. The two payer-info blocks are
        ' the widest columns at 500 characters. PaperClaimServiceLines rows point back through
        ' BillingKey.
        Database.AddTable("PaperClaimBilling", _
          New Column("BillingKey", DbType.Int32, ColumnProperty.Identity), _
          New Column("HeaderKey", DbType.Int32, ColumnProperty.Null), _
          New Column("OTClntID", DbType.Int32, ColumnProperty.Null), _
          New Column("OTBillProvID", DbType.Int32, ColumnProperty.Null), _
          New Column("OTDestPolID", DbType.Int32, ColumnProperty.Null), _
          New Column("bxDestPayerInfo", DbType.String, 500, ColumnProperty.Null), _
          New Column("bxSecPayerInfo", DbType.String, 500, ColumnProperty.Null), _
          New Column("bx1InsrType", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx1aSubPolicyID", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx2", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx3DOB", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx3Sex", DbType.String, 1, ColumnProperty.Null), _
          New Column("bx4", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx5Address", DbType.String, 100, ColumnProperty.Null), _
          New Column("bx5City", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx5State", DbType.String, 2, ColumnProperty.Null), _
          New Column("bx5Zip", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx5Phone", DbType.String, 15, ColumnProperty.Null), _
          New Column("bx6", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx7Address", DbType.String, 100, ColumnProperty.Null), _
          New Column("bx7City", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx7State", DbType.String, 2, ColumnProperty.Null), _
          New Column("bx7Zip", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx7Phone", DbType.String, 15, ColumnProperty.Null), _
          New Column("bx8MaritalInd", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx8EmployInd", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx9", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx9a", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx9bDOB", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx9bSEX", DbType.String, 1, ColumnProperty.Null), _
          New Column("bx9c", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx9d", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx10a", DbType.String, 1, ColumnProperty.Null), _
          New Column("bx10b", DbType.String, 1, ColumnProperty.Null), _
          New Column("bx10bState", DbType.String, 2, ColumnProperty.Null), _
          New Column("bx10c", DbType.String, 1, ColumnProperty.Null), _
          New Column("bx10d", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx11", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx11aDOB", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx11aSex", DbType.String, 1, ColumnProperty.Null), _
          New Column("bx11b", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx11c", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx11d", DbType.String, 1, ColumnProperty.Null), _
          New Column("bx12PatSign", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx12PatSignDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx13ProvSign", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx14CurrentIllnessDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx15FirstSymptomDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx16MissWorkFromDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx16MissWorkToDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx17RefProvName", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx17aRefProvSecIDType", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx17aRefProvSecID", DbType.String, 20, ColumnProperty.Null), _
          New Column("bx17bRefProvNPI", DbType.String, 20, ColumnProperty.Null), _
          New Column("bx18HospFromDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx18HospToDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx19Reserved", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx20LabInd", DbType.String, 1, ColumnProperty.Null), _
          New Column("bx20LabCharges", DbType.Currency, ColumnProperty.Null), _
          New Column("bx21Diag1", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx21Diag2", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx21Diag3", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx21Diag4", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx22ResubCode", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx22ResubNo", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx23PriorAuthNo", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx25ProvTaxIDType", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx25ProvTaxID", DbType.String, 20, ColumnProperty.Null), _
          New Column("bx26ClientID", DbType.String, 20, ColumnProperty.Null), _
          New Column("bx27AcceptAssign", DbType.String, 1, ColumnProperty.Null), _
          New Column("bx30Override", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx30Copy28Ind", DbType.Int16, ColumnProperty.Null), _
          New Column("bx31ProvSignature", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx31Date", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx32FacilityName", DbType.String, 100, ColumnProperty.Null), _
          New Column("bx32FacilityAddr", DbType.String, 200, ColumnProperty.Null), _
          New Column("bx32FacilityCityStateZip", DbType.String, 100, ColumnProperty.Null), _
          New Column("bx32aFacilityNPI", DbType.String, 20, ColumnProperty.Null), _
          New Column("bx32bFacilitySecID", DbType.String, 20, ColumnProperty.Null), _
          New Column("bx33BillPhone", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx33BillName", DbType.String, 150, ColumnProperty.Null), _
          New Column("bx33BillAddr", DbType.String, 200, ColumnProperty.Null), _
          New Column("bx33BillCityStateZip", DbType.String, 100, ColumnProperty.Null), _
          New Column("bx33aBillNPI", DbType.String, 20, ColumnProperty.Null), _
          New Column("bx33bBillSecID", DbType.String, 20, ColumnProperty.Null))

        ' Service lines for a paper claim, found through BillingKey. Unlike EClaimServiceInfo,
        ' units are stored as Int32, and there are three Currency amounts per line.
        Database.AddTable("PaperClaimServiceLines", _
          New Column("ServiceLineKey", DbType.Int32, ColumnProperty.Identity), _
          New Column("BillingKey", DbType.Int32, ColumnProperty.Null), _
          New Column("OTDistID", DbType.Int32, ColumnProperty.Null), _
          New Column("bx24SupplementalInfo", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx24FromDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx24ToDate", DbType.DateTime, ColumnProperty.Null), _
          New Column("bx24PlaceOfSvc", DbType.String, 50, ColumnProperty.Null), _
          New Column("bx24EMG", DbType.String, 2, ColumnProperty.Null), _
          New Column("bx24CPT", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx24CPTMod", DbType.String, 10, ColumnProperty.Null), _
          New Column("bx24DiagPointer", DbType.String, 2, ColumnProperty.Null), _
          New Column("bx24Units", DbType.Int32, ColumnProperty.Null), _
          New Column("bx24EPSDT", DbType.String, 2, ColumnProperty.Null), _
          New Column("bx24RendSecIDType", DbType.String, 2, ColumnProperty.Null), _
          New Column("bx24RendSecID", DbType.String, 20, ColumnProperty.Null), _
          New Column("bx24RendNPI", DbType.String, 10, ColumnProperty.Null), _
          New Column("AmountPaid", DbType.Currency, ColumnProperty.Null), _
          New Column("ChargeAmount", DbType.Currency, ColumnProperty.Null), _
          New Column("AmountDue", DbType.Currency, ColumnProperty.Null))

        ' Reuses the reader variable for a new query. All provider ids are buffered into a list,
        ' and the reader is closed before any insert runs, because the connection can't execute
        ' the inserts while this reader is open.
        dr = Database.ExecuteQuery("select ProvId from Providers")
        Dim Provlst As List(Of Integer) = New List(Of Integer)
        While dr.Read
            Provlst.Add(dr.GetInt32(0))
        End While
        dr.Close()

        ' Seeds one ProviderInsuranceIDs row per provider, with AllInsurances = 1 and all five
        ' settings set to 'P'. For example, providers 7 and 9 produce two rows,
        ' (7,1,'P','P','P','P','P') and (9,1,'P','P','P','P','P'). The id is an Integer, so it is
        ' concatenated as plain digits. Running Up twice would add a second row per provider.
        For Each provid As Integer In Provlst
            Database.ExecuteNonQuery("insert into ProviderInsuranceIDs(ProvId,AllInsurances,ProvBillNameSetting,ProvBillNPISetting,ProvBillTaxIDSetting,ProvBillAddrSetting,ProvPayToAddrSetting)values(" & provid & ",1,'P','P','P','P','P')")
        Next

        Database.ExecuteNonQuery("update dbo.ClientInsurancePolicies SET CPOLAcceptAssign = 'Y' where CPolAcceptAssign ='1'")
        Database.ExecuteNonQuery("update dbo.ClientInsurancePolicies SET CPOLAcceptAssign = 'N' where CPolAcceptAssign ='0'")

        Database.ExecuteNonQuery("update ClientTransactions Set ClaimSubmStatus = 1 where CtrnInsrFiledPrimeDate Is Not NULL")


        ' Adds two lookup rows with explicit LookID values 105 and 106 under code 'CFIC', sorted
        ' 24 and 25. Down deletes them again by that code and those ids.
        Database.ExecuteNonQuery("insert into LookupValues ( LookID,LookCode,LookSort,LookName) values (105,'CFIC',24,'FI= Federal Employees Program')")
        Database.ExecuteNonQuery("insert into LookupValues ( LookID,LookCode,LookSort,LookName) values (106,'CFIC',25,'MA= Medicare Part A')")


        ' Records the schema version as '1000', matching the Migration attribute. Down writes
        ' '903' back.
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1000' where DfltFieldName='Version'")


    End Sub

    ''' <summary>
    ''' Undoes Up in nearly the same order. The CPolAcceptAssign column goes back to smallint, the
    ''' added columns and the seeded ProviderInsuranceIDs rows are removed, the new tables are
    ''' dropped, the lookup rows are deleted, and the version is reset. Any data stored in the
    ''' removed columns and tables is lost.
    ''' </summary>
    Public Overrides Sub Down()
        'Drop the default constraint on CpolAcceptAssign
        Dim strContraintName As String
        Dim strSQL As String = "Select SysObjects.[Name] As [Contraint Name] ,Tab.[Name] as [Table Name],Col.[Name] As [Column Name]"
        strSQL = strSQL & " From SysObjects Inner Join (Select [Name],[ID] From SysObjects Where XType = 'U') As Tab"
        strSQL = strSQL & " On Tab.[ID] = Sysobjects.[Parent_Obj] "
        strSQL = strSQL & " Inner Join sysconstraints On sysconstraints.Constid = Sysobjects.[ID] "
        strSQL = strSQL & " Inner Join SysColumns Col On Col.[ColID] = sysconstraints.[ColID] And Col.[ID] = Tab.[ID]"
        strSQL = strSQL & " where Tab.[Name] ='ClientInsurancePolicies' and Col.[Name]='CpolAcceptAssign'"
        Dim dr As IDataReader = Database.ExecuteQuery(strSQL)
        strContraintName = Nothing
        While dr.Read
            strContraintName = dr.GetString(0)
        End While
        dr.Close()
        If (strContraintName IsNot Nothing) Then
            Database.ExecuteNonQuery("ALTER TABLE [dbo].[ClientInsurancePolicies] DROP CONSTRAINT [" & strContraintName & "]")
        End If

        Database.ExecuteNonQuery("update dbo.ClientInsurancePolicies SET CPOLAcceptAssign = '1' where CPolAcceptAssign ='Y'")
        Database.ExecuteNonQuery("update dbo.ClientInsurancePolicies SET CPOLAcceptAssign = '0' where CPolAcceptAssign ='N'")
        ' With the default dropped above, the type can change. Digit strings such as '1' convert
        ' to the number 1, and the default is then added back as a numeric 0.
        Database.ExecuteNonQuery("ALTER TABLE [dbo].[ClientInsurancePolicies] ALTER COLUMN [CPolAcceptAssign] [smallint] NULL")
        Database.ExecuteNonQuery("ALTER TABLE [dbo].[ClientInsurancePolicies] ADD CONSTRAINT [DF__ClientIns__CPolAccAssnConstr] DEFAULT ((0)) FOR [CPolAcceptAssign]")


        ' Removing the column discards every ClaimSubmStatus value, including the 1s set by Up.
        Database.RemoveColumn("ClientTransactions", "ClaimSubmStatus")

        'Company table changes
        Database.RemoveColumn("Company", "CompanyID")
        ' Follows the removal of the identity column CompanyID. Its numbers are not kept anywhere,
        ' so running Up again renumbers Company rows from scratch.
        Database.RemoveColumn("Company", "CompOrgNPI")
        Database.RemoveColumn("Company", "CompServicePhone")
        Database.RemoveColumn("Company", "CompFTPHost")
        Database.RemoveColumn("Company", "CompFTPPass")
        Database.RemoveColumn("Company", "CompFTPUser")

        'ProviderInsuranceIDs table changes
        Database.ExecuteNonQuery("delete from ProviderInsuranceIDs where AllInsurances = 1")
        ' The delete just above has to run before AllInsurances is removed, because its WHERE
        ' clause reads that column. It removes the rows Up seeded and any other row with
        ' AllInsurances = 1. Rows with other values stay, but they lose all the columns removed
        ' here.
        Database.RemoveColumn("ProviderInsuranceIDs", "AllInsurances")
        Database.RemoveColumn("ProviderInsuranceIDs", "CommercialNum")
        Database.RemoveColumn("ProviderInsuranceIDs", "LocationNum")
        Database.RemoveColumn("ProviderInsuranceIDs", "StateLicNum")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvUPINNum")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillNameSetting")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillNPISetting")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillTaxIDSetting")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillAddrSetting")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvPayToAddrSetting")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherFName")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherLName")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherAddr1")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherAddr2")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherCity")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherState")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherZip")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherPhone")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvPayToAddr1")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvPayToAddr2")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvPayToCity")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvPayToState")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvPayToZip")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvPayToPhone")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherNPI")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherTaxIDType")
        Database.RemoveColumn("ProviderInsuranceIDs", "ProvBillOtherTaxID")

        'Providers table changes
        Database.RemoveColumn("Providers", "ProvBillNameSetting")
        Database.RemoveColumn("Providers", "ProvBillNPISetting")
        Database.RemoveColumn("Providers", "ProvBillTaxIDSetting")
        Database.RemoveColumn("Providers", "ProvBillAddressSetting")
        Database.RemoveColumn("Providers", "ProvPayToSetting")
        Database.RemoveColumn("Providers", "ProvBillOtherFName")
        Database.RemoveColumn("Providers", "ProvBillOtherLName")
        Database.RemoveColumn("Providers", "ProvBillOtherAddr1")
        Database.RemoveColumn("Providers", "ProvBillOtherAddr2")
        Database.RemoveColumn("Providers", "ProvBillOtherCity")
        Database.RemoveColumn("Providers", "ProvBillOtherState")
        Database.RemoveColumn("Providers", "ProvBillOtherZip")
        Database.RemoveColumn("Providers", "ProvPayToAddr1")
        Database.RemoveColumn("Providers", "ProvPayToAddr2")
        Database.RemoveColumn("Providers", "ProvPayToCity")
        Database.RemoveColumn("Providers", "ProvPayToState")
        Database.RemoveColumn("Providers", "ProvPayToZip")

        ' Dropped in the same order they were created, parent tables first. Every stored
        ' electronic-claim row goes with them.
        Database.RemoveTable("EClaimInterchange")
        Database.RemoveTable("EClaimFuncGroup")
        Database.RemoveTable("EClaimHeader")
        Database.RemoveTable("EClaimBillingInfo")
        Database.RemoveTable("EClaimSubscriberInfo")
        Database.RemoveTable("EClaimDependentInfo")
        Database.RemoveTable("EClaimDetails")
        Database.RemoveTable("EClaimServiceInfo")

        ' The paper-claim tables go the same way, header first, and their rows are discarded.
        Database.RemoveTable("PaperClaimHeader")
        Database.RemoveTable("PaperClaimBilling")
        Database.RemoveTable("PaperClaimServiceLines")

        ' Matches on both the code and the two explicit ids, so other 'CFIC' rows stay.
        Database.ExecuteNonQuery("delete from LookupValues where LookCode='CFIC' and LookID in (105,106)")

        ' Resets the stored version from '1000' to '903'.
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='903' where DfltFieldName='Version'")

    End Sub

End Class

'  File Name: 1108.vb
'   Description: The report catalogue that ReportEssentials shows as its menu: one RE_Reports row per
'   entry under its RE_ReportGroups group. rpt_ClassName names the report class; the words in
'   rpt_InternalName (primary/secondary, client, provider, insurance, electronic) pick its SQL.
Imports Migrator.Framework

''' <summary>
''' The number in the Migration attribute places this class in the framework's ordering of
''' migrations. Up runs when the database is moved to 1108 or beyond from below it, and Down runs
''' when it is moved back under 1108. Up builds both catalogue tables, fills them and sets the
''' Version row, and Down drops the tables and sets that row back, so the two methods mirror each
''' other.
''' </summary>
<Migration(1108)> Public Class script1108 : Inherits Migration

    ''' <summary>
    ''' Up works in a fixed order: tables and keys first, then group rows, then report rows, then
    ''' the Version update. Report rows name their group by number only, and no foreign key from
    ''' rpt_ParentID to rptGrp_ID is declared. Nothing here checks that a parent exists, so a row
    ''' given an unused group number is still accepted.
    ''' </summary>
    Public Overrides Sub Up()

        ' ReportEssentials lists the groups whose rptTyp_ID is 0.
        Database.AddTable("RE_ReportGroups", _
            New Column("rptGrp_ID", DbType.Int32), _
            New Column("rptGrp_Name", DbType.String, 255, ColumnProperty.Null), _
            New Column("rptTyp_ID", DbType.Int32, ColumnProperty.Null))
        ' Each insert below sets rptGrp_ID by hand rather than through an identity, so the values
        ' 1 to 4 stay fixed and rpt_ParentID can rely on them. rptGrp_ID is the only column in
        ' this table declared without ColumnProperty.Null. A second insert reusing an rptGrp_ID
        ' fails on this key.
        Database.AddPrimaryKey("PK_RE_ReportGroups", "RE_ReportGroups", "rptGrp_ID")

        ' rpt_ParentID is the rptGrp_ID of the entry's group.
        Database.AddTable("RE_Reports", _
            New Column("rpt_ID", DbType.Int32), _
            New Column("rpt_ParentID", DbType.Int32, ColumnProperty.Null), _
            New Column("rpt_DisplayName", DbType.String, 255, ColumnProperty.Null), _
            New Column("rpt_InternalName", DbType.String, 255, ColumnProperty.Null), _
            New Column("rpt_Title", DbType.String, 50, ColumnProperty.Null), _
            New Column("rpt_Description", DbType.String, 4000, ColumnProperty.Null), _
            New Column("rpt_Type", DbType.Int32, ColumnProperty.Null), _
            New Column("rpt_ClassName", DbType.String, 255, ColumnProperty.Null))
        ' rpt_ID is also written explicitly, 1 to 28, so a duplicate fails on this key. A row
        ' added later has to take a free number, 29 or above.
        Database.AddPrimaryKey("PK_RE_Reports", "RE_Reports", "rpt_ID")

        ' All four groups are given rptTyp_ID 0, so every one of them meets the listing rule
        ' stated above. The numbers 1 to 4 set here are the values the report rows below store in
        ' rpt_ParentID.
        Database.ExecuteNonQuery("INSERT INTO RE_ReportGroups (rptGrp_ID, rptGrp_Name, rptTyp_ID) VALUES (1, 'Insurance', 0)")
        Database.ExecuteNonQuery("INSERT INTO RE_ReportGroups (rptGrp_ID, rptGrp_Name, rptTyp_ID) VALUES (2, 'Transactions', 0)")
        Database.ExecuteNonQuery("INSERT INTO RE_ReportGroups (rptGrp_ID, rptGrp_Name, rptTyp_ID) VALUES (3, 'Clients', 0)")
        Database.ExecuteNonQuery("INSERT INTO RE_ReportGroups (rptGrp_ID, rptGrp_Name, rptTyp_ID) VALUES (4, 'Managed Care', 0)")

        ' Rows 1 to 17 carry rpt_ParentID 1 (Insurance), 18 to 23 carry 2 (Transactions), 24 and
        ' 25 carry 3 (Clients), and 26 to 28 carry 4 (Managed Care), which is 17 + 6 + 2 + 3 = 28
        ' rows. Rows 1 and 2 share one rpt_ClassName. Only rpt_InternalName tells them apart:
        ' 'InsuranceList' against 'ElectronicInsuranceList', by the word electronic. Every row
        ' gets rpt_Type 0.
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (1, 1, 'Master Insurance List', 'InsuranceList', 'Master Insurance List', 'Every insurance company with its address and phone.', 0, 'GatewayEDIInsuranceListReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (2, 1, 'Electronic Insurance List', 'ElectronicInsuranceList', 'Electronic Insurance List', 'The insurance companies billed electronically.', 0, 'GatewayEDIInsuranceListReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (3, 1, 'Insurance Filing History', 'InsuranceFilingHistory', 'Insurance Filing History', 'The electronic and paper claims filed in a date range.', 0, 'InsHistory5010Report')")
        ' Rows 4 to 10 pair with rows 11 to 17 (4 with 11, 5 with 12, on to 10 with 17), and each
        ' pair shares its rpt_ClassName. Within a pair, rpt_InternalName differs only in its
        ' leading Primary or Secondary, and that word picks primary or secondary insurance data
        ' for the shared class. Rows 8 to 10 have the same rpt_Description as rows 15 to 17, so
        ' the description does not show which kind a row is.
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (4, 1, 'Primary Insurance Payment Tracking by Client', 'PrimaryInsPaymentTrackingByClient', 'Primary Insurance Payments By Client', 'Primary insurance payments with the charges they paid, by client.', 0, 'InsPaymentTrackingByClient')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (5, 1, 'Primary Insurance Payment Tracking by Insurance', 'PrimaryInsPaymentTrackingByInsurance', 'Primary Insurance Payments By Insurance', 'Primary insurance payments with the charges they paid, by insurance company.', 0, 'InsPaymentTrackingByInsurance')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (6, 1, 'Primary Insurance Charge Detail by Insurance', 'PrimaryInsChargeDetailByInsurance', 'Primary Insurance Charges By Insurance', 'Charges billed to primary insurance, by insurance company.', 0, 'InsChargeDetailByInsurance')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (7, 1, 'Primary Insurance Charge Detail by Provider', 'PrimaryInsChargeDetailByProvider', 'Primary Insurance Charges By Provider', 'Charges billed to primary insurance, by provider.', 0, 'InsChargeDetailByProviderRep')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (8, 1, 'Primary Payment Tracking Detail by Client', 'PrimaryPaymentTrackingDetailByClient', 'Payment Tracking Detail For Primary By Client', 'Insurance charges with the payments allocated to them, by client.', 0, 'PaymentTrackingDetailByClientReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (9, 1, 'Primary Payment Tracking Detail by Insurance', 'PrimaryPaymentTrackingDetailByInsurance', 'Payment Tracking Detail For Primary By Insurance', 'Insurance charges with the payments allocated to them, by insurance company.', 0, 'PaymentTrackingDetailByInsuranceReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (10, 1, 'Primary Payment Tracking Detail by Provider', 'PrimaryPaymentTrackingDetailByProvider', 'Payment Tracking Detail For Primary By Provider', 'Insurance charges with the payments allocated to them, by provider.', 0, 'PaymentTrackingDetailByProviderReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (11, 1, 'Secondary Insurance Payment Tracking by Client', 'SecondaryInsPaymentTrackingByClient', 'Secondary Insurance Payments By Client', 'Secondary insurance payments with the charges they paid, by client.', 0, 'InsPaymentTrackingByClient')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (12, 1, 'Secondary Insurance Payment Tracking by Insurance', 'SecondaryInsPaymentTrackingByInsurance', 'Secondary Insurance Payments By Insurance', 'Secondary insurance payments with the charges they paid, by insurance company.', 0, 'InsPaymentTrackingByInsurance')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (13, 1, 'Secondary Insurance Charge Detail by Insurance', 'SecondaryInsChargeDetailByInsurance', 'Secondary Insurance Charges By Insurance', 'Charges billed to secondary insurance, by insurance company.', 0, 'InsChargeDetailByInsurance')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (14, 1, 'Secondary Insurance Charge Detail by Provider', 'SecondaryInsChargeDetailByProvider', 'Secondary Insurance Charges By Provider', 'Charges billed to secondary insurance, by provider.', 0, 'InsChargeDetailByProviderRep')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (15, 1, 'Secondary Payment Tracking Detail by Client', 'SecondaryPaymentTrackingDetailByClient', 'Payment Tracking Detail For Secondary By Client', 'Insurance charges with the payments allocated to them, by client.', 0, 'PaymentTrackingDetailByClientReport')")
        ' This title, 'Payment Tracking Detail For Secondary By Insurance', is exactly 50
        ' characters long, the full width of rpt_Title. Its primary twin on row 9 is 48
        ' characters. A title any longer would not fit the column.
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (16, 1, 'Secondary Payment Tracking Detail by Insurance', 'SecondaryPaymentTrackingDetailByInsurance', 'Payment Tracking Detail For Secondary By Insurance', 'Insurance charges with the payments allocated to them, by insurance company.', 0, 'PaymentTrackingDetailByInsuranceReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (17, 1, 'Secondary Payment Tracking Detail by Provider', 'SecondaryPaymentTrackingDetailByProvider', 'Payment Tracking Detail For Secondary By Provider', 'Insurance charges with the payments allocated to them, by provider.', 0, 'PaymentTrackingDetailByProviderReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (18, 2, 'Transaction Detail by Provider', 'TransactionDetailByProvider', 'Transaction Detail By Provider', 'Every transaction in a date range, by provider and client.', 0, 'TransactionDetailByProviderReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (19, 2, 'Transaction Summary by Provider', 'TransactionSummaryByProvider', 'Transaction Summary By Provider', 'Transaction totals by provider and client.', 0, 'TransactionSummaryByProviderReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (20, 2, 'Monthly Transaction Detail by Client', 'MonthlyTransactionDetailByClient', 'Monthly Transaction Detail By Client', 'Every transaction in a date range, by month and client.', 0, 'MonthlyTransactionDetailByClientReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (21, 2, 'Monthly Transaction Detail by Provider', 'MonthlyTransactionDetailByProvider', 'Monthly Transaction Detail By Provider', 'Every transaction in a date range, by provider, month and client.', 0, 'MonthlyTransactionDetailByProviderReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (22, 2, 'Account Detail by Client', 'AccountDetailByClient', 'Account Detail By Client', 'Charges with their payments and adjustments, by client.', 0, 'AccountDetailsByClientReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (23, 2, 'Account Detail by Provider', 'AccountDetailByProvider', 'Account Detail By Provider', 'Charges with their payments and adjustments, by provider and client.', 0, 'AccountDetailsByProviderReport')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (24, 3, 'Client Notes by Client', 'ClientNotesByClient', 'Client Notes', 'The notes kept on each client, by client.', 0, 'ClientNotesByClientReport')")
        ' Rows 24 and 25 share rpt_ClassName ClientNotesByClientReport and also the same
        ' rpt_Title, 'Client Notes'. Their internal names, 'ClientNotesByClient' and
        ' 'NotesByProvider', differ by the word provider, which is what selects the per-provider
        ' SQL for row 25.
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (25, 3, 'Client Notes by Provider', 'NotesByProvider', 'Client Notes', 'The notes kept on each client, by provider.', 0, 'ClientNotesByClientReport')")
        ' Rows 26 to 28 are the only rows whose rpt_ClassName is spelled exactly like their
        ' rpt_InternalName. Each of them names a class of its own and shares it with no other row.
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (26, 4, 'Managed Care Detail by Client', 'ManagedCareDetailByClient', 'Managed Care Detail By Client', 'Active managed care contracts and the visits used, by client.', 0, 'ManagedCareDetailByClient')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (27, 4, 'Managed Care Detail by Insurance', 'ManagedCareDetailByInsurance', 'Managed Care Detail By Insurance', 'Active managed care contracts and the visits used, by insurance company.', 0, 'ManagedCareDetailByInsurance')")
        Database.ExecuteNonQuery("INSERT INTO RE_Reports (rpt_ID, rpt_ParentID, rpt_DisplayName, rpt_InternalName, rpt_Title, rpt_Description, rpt_Type, rpt_ClassName) VALUES (28, 4, 'Managed Care Detail by Provider', 'ManagedCareDetailByProvider', 'Managed Care Detail By Provider', 'Active managed care contracts and the visits used, by provider.', 0, 'ManagedCareDetailByProvider')")

        ' The update matches every row whose DfltFieldName is Version, so it depends on exactly
        ' one such row existing, as script900 inserts it. If no row matches, the statement changes
        ' nothing and raises no error, and the stored version then stays behind the schema.
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1108' where DfltFieldName='Version'")

    End Sub

    ''' <summary>
    ''' Down removes the tables in the reverse order of Up, with RE_Reports before RE_ReportGroups.
    ''' No foreign key joins the two, so either order would succeed. Dropping the tables discards
    ''' every catalogue row, including any row added after Up ran.
    ''' </summary>
    Public Overrides Sub Down()
        Database.RemoveTable("RE_Reports")
        Database.RemoveTable("RE_ReportGroups")
        ' The value 1107 is one below this migration's number, so the row again matches the level
        ' the database returns to. Like Up, this statement changes nothing if no Version row
        ' exists.
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1107' where DfltFieldName='Version'")
    End Sub

End Class

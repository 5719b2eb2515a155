' The steps run in a fixed order: primary keys are added to the electronic and paper claim tables,
' missing provider settings rows are inserted, and then four ClientTransactions updates run in the
' order paper primary, paper secondary, electronic primary, electronic secondary. Provider IDs are
' read into a list, and the reader is closed before any insert runs. Each date update pairs a
' correlated SET subquery with an identical EXISTS subquery, so both copies must be edited
' together. The electronic passes run last, so their date wins for any transaction that also has a
' paper claim of the same policy type.
Imports Migrator.Framework
Imports System.Data


''' <summary>
''' Adds primary keys to the claim tables and gives every provider an all-insurance settings row. It
''' then backfills CtrnInsrFiledPrimeDate and CtrnInsrFiled2ndDate from paper and electronic claim
''' batches.
''' </summary>
<Migration(1003)> Public Class script1003 : Inherits Migration

    Public Overrides Sub Up()

        'Add primary keys to Claim DTO tables
        Database.AddPrimaryKey("PK_EClaimInterchange", "EClaimInterchange", "Interkey")
        ' Adding a primary key fails if the column holds NULLs or duplicate values, which stops
        ' the migration at that table.
        Database.AddPrimaryKey("PK_EClaimFuncGroup", "EClaimFuncGroup", "GroupKey")
        Database.AddPrimaryKey("PK_EClaimHeader", "EClaimHeader", "HeaderKey")
        Database.AddPrimaryKey("PK_EClaimBillingInfo", "EClaimBillingInfo", "BillingKey")
        Database.AddPrimaryKey("PK_EClaimSubscriberInfo", "EClaimSubscriberInfo", "Subscriberkey")
        Database.AddPrimaryKey("PK_EClaimDependentInfo", "EClaimDependentInfo", "DependentKey")
        Database.AddPrimaryKey("PK_EClaimDetails", "EClaimDetails", "ClaimsKey")
        Database.AddPrimaryKey("PK_EClaimServiceInfo", "EClaimServiceInfo", "ServiceInfoKey")

        Database.AddPrimaryKey("PK_PaperClaimHeader", "PaperClaimHeader", "HeaderKey")
        Database.AddPrimaryKey("PK_PaperClaimBilling", "PaperClaimBilling", "BillingKey")
        Database.AddPrimaryKey("PK_PaperClaimServiceLines", "PaperClaimServiceLines", "ServiceLineKey")

        'Get the provider that doesn't have an entry that has allinsurance set to 1 in providerinsuranceids

        Dim ProvMissingPISetting As IDataReader
        Dim ProvsWithoutAllPI As List(Of Integer)
        ' AllInsurances=1 sits in the ON clause, not the WHERE, so a provider whose rows all have
        ' other AllInsurances values still gets a NULL match and is returned. For example,
        ' provider 7 with one row where AllInsurances=0 is listed, and provider 8 with a row where
        ' AllInsurances=1 is not.
        ProvMissingPISetting = Database.ExecuteQuery("select providers.provid from Providers left join dbo.ProviderInsuranceIDs as prins on providers.provid=prins.provid and AllInsurances=1 where prins.provid IS NULL ")
        ProvsWithoutAllPI = New List(Of Integer)
        While (ProvMissingPISetting.Read)
            ' Each provider appears once, because a provider without a matching row produces
            ' exactly one NULL-joined row.
            ProvsWithoutAllPI.Add(ProvMissingPISetting.GetInt32(0))
        End While
        ProvMissingPISetting.Close()

        For Each ProvID As Integer In ProvsWithoutAllPI
            ' Inserts one row per listed provider, with AllInsurances=1 and all five settings 'P'.
            ' ProvID is an Integer, so the concatenated value is plain digits. An empty list
            ' inserts nothing.
            Database.ExecuteNonQuery("insert into ProviderInsuranceIDs(ProvId,AllInsurances,ProvBillNameSetting,ProvBillNPISetting,ProvBillTaxIDSetting,ProvBillAddrSetting,ProvPayToAddrSetting)values(" & ProvID & ",1,'P','P','P','P','P')")
        Next


        'update fileddate of clientrans where paperclaim is primary

        'Primary
        Dim sqlupdatestmt As String
        ' SET takes the latest paper batch date among the transaction's claims. The path runs from
        ' header to billing to service line, then from the service line's OTDistId to a charge
        ' distribution whose CtrnID is the row being updated, and from billing.OTDestPolID to the
        ' policy. For example, lines of one transaction on batches dated day 1 and day 5 give day
        ' 5.
        sqlupdatestmt = "update ClientTransactions "
        sqlupdatestmt &= " SET CtrnInsrFiledPrimeDate =  "
        sqlupdatestmt &= " (select MAX(batchdate)"
        sqlupdatestmt &= " from dbo.PaperClaimHeader as header inner join dbo.PaperClaimBilling as billing on header.HeaderKey= billing.HeaderKey"
        sqlupdatestmt &= " inner join dbo.PaperClaimServiceLines as services on services.billingkey = billing.billingkey"
        sqlupdatestmt &= " inner join dbo.CtrnChargeDistributions  as CCdis on services.OTDistId = ccdis.ccdiid"
        sqlupdatestmt &= " left join dbo.ClientInsurancePolicies as Cpol on CPol.CpolId = billing.OTDestPolID "
        ' The WHERE on Cpol.CpolType drops rows that the left join left without a policy. The test
        ' on the outer ClaimSubmStatus means that transactions with any other status match nothing
        ' and are left as they are.
        sqlupdatestmt &= " where Cpol.CpolType='P' and ccdis.CtrnID = ClientTransactions.CtrnId and ClientTransactions.ClaimSubmStatus = 1"
        ' With CtrnID fixed by the WHERE, the GROUP BY yields at most one row, which the scalar
        ' SET needs. It also makes the subquery return no row when nothing matches; without it,
        ' MAX would return one NULL row and EXISTS would be true for every transaction.
        sqlupdatestmt &= " group by ccdis.CtrnID)"
        ' Only transactions with at least one matching paper claim are updated; all others keep
        ' their current CtrnInsrFiledPrimeDate.
        sqlupdatestmt &= " where Exists"
        sqlupdatestmt &= " (select MAX(batchdate)"
        sqlupdatestmt &= " from dbo.PaperClaimHeader as header inner join dbo.PaperClaimBilling as billing on header.HeaderKey= billing.HeaderKey"
        sqlupdatestmt &= " inner join dbo.PaperClaimServiceLines as services on services.billingkey = billing.billingkey"
        sqlupdatestmt &= " inner join dbo.CtrnChargeDistributions  as CCdis on services.OTDistId = ccdis.ccdiid"
        sqlupdatestmt &= " left join dbo.ClientInsurancePolicies as Cpol on CPol.CpolId = billing.OTDestPolID "
        sqlupdatestmt &= " where Cpol.CpolType='P' and ccdis.CtrnID = ClientTransactions.CtrnId and ClientTransactions.ClaimSubmStatus = 1"
        sqlupdatestmt &= " group by ccdis.CtrnID)"

        Database.ExecuteNonQuery(sqlupdatestmt)

        'Secondary
        sqlupdatestmt = "update ClientTransactions "
        ' Writes CtrnInsrFiled2ndDate, so the primary date written above stays when a
        ' transaction has both.
        sqlupdatestmt &= " SET CtrnInsrFiled2ndDate =  "
        sqlupdatestmt &= " (select MAX(batchdate)"
        sqlupdatestmt &= " from dbo.PaperClaimHeader as header inner join dbo.PaperClaimBilling as billing on header.HeaderKey= billing.HeaderKey"
        sqlupdatestmt &= " inner join dbo.PaperClaimServiceLines as services on services.billingkey = billing.billingkey"
        sqlupdatestmt &= " inner join dbo.CtrnChargeDistributions  as CCdis on services.OTDistId = ccdis.ccdiid"
        sqlupdatestmt &= " left join dbo.ClientInsurancePolicies as Cpol on CPol.CpolId = billing.OTDestPolID "
        ' Only policies of type 'S' count here. Example: primary batch 3 March and secondary batch
        ' 9 March leave 3 March as the primary date and 9 March as the secondary date.
        sqlupdatestmt &= " where Cpol.CpolType='S' and ccdis.CtrnID = ClientTransactions.CtrnId and ClientTransactions.ClaimSubmStatus = 1"
        sqlupdatestmt &= " group by ccdis.CtrnID)"
        sqlupdatestmt &= " where Exists"
        sqlupdatestmt &= " (select MAX(batchdate)"
        sqlupdatestmt &= " from dbo.PaperClaimHeader as header inner join dbo.PaperClaimBilling as billing on header.HeaderKey= billing.HeaderKey"
        sqlupdatestmt &= " inner join dbo.PaperClaimServiceLines as services on services.billingkey = billing.billingkey"
        sqlupdatestmt &= " inner join dbo.CtrnChargeDistributions  as CCdis on services.OTDistId = ccdis.ccdiid"
        sqlupdatestmt &= " left join dbo.ClientInsurancePolicies as Cpol on CPol.CpolId = billing.OTDestPolID "
        sqlupdatestmt &= " where Cpol.CpolType='S' and ccdis.CtrnID = ClientTransactions.CtrnId and ClientTransactions.ClaimSubmStatus = 1"
        sqlupdatestmt &= " group by ccdis.CtrnID)"

        Database.ExecuteNonQuery(sqlupdatestmt)

        'update fileddate of clientrans where electronicclaim is primary

        'Primary

        sqlupdatestmt = "update ClientTransactions"
        sqlupdatestmt &= " SET CtrnInsrFiledPrimeDate ="
        ' Electronic claims take the interchange creation date instead of a batch date. If no
        ' matched row reaches an interchange, MAX gives NULL while EXISTS still finds the group,
        ' so the column is set to NULL.
        sqlupdatestmt &= " (select MAX(interchange.datecreated)"
        ' The joins start at the service line and climb to claim, subscriber, billing, header,
        ' functional group and interchange, so each service line carries its interchange's date.
        sqlupdatestmt &= " from dbo.EClaimServiceInfo as services"
        sqlupdatestmt &= " left join dbo.EClaimDetails as claims on claims.claimskey = services.claimskey"
        sqlupdatestmt &= " left join dbo.EClaimDependentInfo as dependents on claims.dependentkey = dependents.dependentkey "
        ' The OR lets a dependent's claim reach its subscriber through
        ' EClaimDependentInfo.subscriberkey as well as through the claim's own subscriberkey.
        sqlupdatestmt &= " left join dbo.EClaimSubscriberInfo as subscriber on claims.subscriberkey = subscriber.subscriberkey or subscriber.subscriberkey = dependents.subscriberkey"
        sqlupdatestmt &= " left join dbo.EClaimBillingInfo as billing on billing.Billingkey = subscriber.Billingkey"
        sqlupdatestmt &= " left join dbo.EClaimHeader as header on header.headerkey = billing.headerkey"
        sqlupdatestmt &= " left join dbo.EClaimFuncGroup as fgroup on fgroup.groupkey = header.groupkey"
        sqlupdatestmt &= " left join dbo.EClaimInterchange as interchange on interchange.interkey = fgroup.interkey"
        ' These inner joins drop service lines with no charge distribution. The policy join also
        ' drops rows where no subscriber was found or where the subscriber's OTDestPolID matches
        ' no policy.
        sqlupdatestmt &= " inner join dbo.CtrnChargeDistributions  as CCdis on services.OTDistId = ccdis.ccdiid"
        sqlupdatestmt &= " inner join dbo.ClientInsurancePolicies as Cpol on CPol.CpolId = subscriber.OTDestPolID"
        sqlupdatestmt &= " where Cpol.CpolType='P' and ccdis.CtrnID = ClientTransactions.CtrnId and ClientTransactions.ClaimSubmStatus = 1"
        sqlupdatestmt &= " group by ccdis.CtrnID)"
        sqlupdatestmt &= " where Exists"
        sqlupdatestmt &= " (select MAX(interchange.datecreated)"
        sqlupdatestmt &= " from dbo.EClaimServiceInfo as services"
        sqlupdatestmt &= " left join dbo.EClaimDetails as claims on claims.claimskey = services.claimskey"
        sqlupdatestmt &= " left join dbo.EClaimDependentInfo as dependents on claims.dependentkey = dependents.dependentkey "
        sqlupdatestmt &= " left join dbo.EClaimSubscriberInfo as subscriber on claims.subscriberkey = subscriber.subscriberkey or subscriber.subscriberkey = dependents.subscriberkey"
        sqlupdatestmt &= " left join dbo.EClaimBillingInfo as billing on billing.Billingkey = subscriber.Billingkey"
        sqlupdatestmt &= " left join dbo.EClaimHeader as header on header.headerkey = billing.headerkey"
        sqlupdatestmt &= " left join dbo.EClaimFuncGroup as fgroup on fgroup.groupkey = header.groupkey"
        sqlupdatestmt &= " left join dbo.EClaimInterchange as interchange on interchange.interkey = fgroup.interkey"
        sqlupdatestmt &= " inner join dbo.CtrnChargeDistributions  as CCdis on services.OTDistId = ccdis.ccdiid"
        sqlupdatestmt &= " inner join dbo.ClientInsurancePolicies as Cpol on CPol.CpolId = subscriber.OTDestPolID"
        sqlupdatestmt &= " where Cpol.CpolType='P' and ccdis.CtrnID = ClientTransactions.CtrnId and ClientTransactions.ClaimSubmStatus = 1"
        sqlupdatestmt &= " group by ccdis.CtrnID)"

        ' This pass runs after the paper primary pass, so for a transaction with both kinds of
        ' primary claim the electronic date replaces the paper one, rather than the later of the
        ' two being kept. For example, a paper batch on day 10 and an electronic interchange on
        ' day 2 leave day 2.
        Database.ExecuteNonQuery(sqlupdatestmt)

        'Secondary

        sqlupdatestmt = "update ClientTransactions "
        ' Same pass for secondary policies, into CtrnInsrFiled2ndDate. It overwrites the date the
        ' secondary paper pass wrote for the same transaction.
        sqlupdatestmt &= " SET CtrnInsrFiled2ndDate ="
        sqlupdatestmt &= " (select MAX(interchange.datecreated)"
        sqlupdatestmt &= " from dbo.EClaimServiceInfo as services"
        sqlupdatestmt &= " left join dbo.EClaimDetails as claims on claims.claimskey = services.claimskey"
        sqlupdatestmt &= " left join dbo.EClaimDependentInfo as dependents on claims.dependentkey = dependents.dependentkey "
        sqlupdatestmt &= " left join dbo.EClaimSubscriberInfo as subscriber on claims.subscriberkey = subscriber.subscriberkey or subscriber.subscriberkey = dependents.subscriberkey"
        sqlupdatestmt &= " left join dbo.EClaimBillingInfo as billing on billing.Billingkey = subscriber.Billingkey"
        sqlupdatestmt &= " left join dbo.EClaimHeader as header on header.headerkey = billing.headerkey"
        sqlupdatestmt &= " left join dbo.EClaimFuncGroup as fgroup on fgroup.groupkey = header.groupkey"
        sqlupdatestmt &= " left join dbo.EClaimInterchange as interchange on interchange.interkey = fgroup.interkey"
        sqlupdatestmt &= " inner join dbo.CtrnChargeDistributions  as CCdis on services.OTDistId = ccdis.ccdiid"
        sqlupdatestmt &= " inner join dbo.ClientInsurancePolicies as Cpol on CPol.CpolId = subscriber.OTDestPolID"
        ' This statement differs from the electronic primary one only in this 'S' test and in the
        ' column it sets; the copy in the EXISTS must carry the same test.
        sqlupdatestmt &= " where Cpol.CpolType='S' and ccdis.CtrnID = ClientTransactions.CtrnId and ClientTransactions.ClaimSubmStatus = 1"
        sqlupdatestmt &= " group by ccdis.CtrnID)"
        sqlupdatestmt &= " where Exists"
        sqlupdatestmt &= " (select MAX(interchange.datecreated)"
        sqlupdatestmt &= " from dbo.EClaimServiceInfo as services"
        sqlupdatestmt &= " left join dbo.EClaimDetails as claims on claims.claimskey = services.claimskey"
        sqlupdatestmt &= " left join dbo.EClaimDependentInfo as dependents on claims.dependentkey = dependents.dependentkey "
        sqlupdatestmt &= " left join dbo.EClaimSubscriberInfo as subscriber on claims.subscriberkey = subscriber.subscriberkey or subscriber.subscriberkey = dependents.subscriberkey"
        sqlupdatestmt &= " left join dbo.EClaimBillingInfo as billing on billing.Billingkey = subscriber.Billingkey"
        sqlupdatestmt &= " left join dbo.EClaimHeader as header on header.headerkey = billing.headerkey"
        sqlupdatestmt &= " left join dbo.EClaimFuncGroup as fgroup on fgroup.groupkey = header.groupkey"
        sqlupdatestmt &= " left join dbo.EClaimInterchange as interchange on interchange.interkey = fgroup.interkey"
        sqlupdatestmt &= " inner join dbo.CtrnChargeDistributions  as CCdis on services.OTDistId = ccdis.ccdiid"
        sqlupdatestmt &= " inner join dbo.ClientInsurancePolicies as Cpol on CPol.CpolId = subscriber.OTDestPolID"
        sqlupdatestmt &= " where Cpol.CpolType='S' and ccdis.CtrnID = ClientTransactions.CtrnId and ClientTransactions.ClaimSubmStatus = 1"
        sqlupdatestmt &= " group by ccdis.CtrnID)"

        Database.ExecuteNonQuery(sqlupdatestmt)

        ' Marks the database as version 1003; if no DefaultFieldValues row is named Version, the
        ' update changes nothing and raises no error.
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1003' where DfltFieldName='Version'")

    End Sub

    ''' <summary>
    ''' Down only restores the version to 1002; the keys, inserted provider rows and filed dates
    ''' remain.
    ''' </summary>
    Public Overrides Sub Down()
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1002' where DfltFieldName='Version'")
    End Sub

End Class

Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CallCenterWsSoap", [Namespace]:="http://tempuri.org/CallCenterWs/CallCenterWs")>  _
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these fields holds a SendOrPostCallback delegate, which takes one Object state
        ''' argument and returns nothing, so any method assigned to it must have that shape. The
        ''' field stays Nothing until something assigns it. Private still allows access from every
        ''' Partial declaration of CallCenterWs. Each field name is an operation name plus
        ''' "OperationCompleted", and it pairs with a public event of the same operation name plus
        ''' "Completed". Renaming one side without the other breaks that pairing.
        ''' </summary>
        Private TenantNoteInsert_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for TenantNotesRetrieve, paired with the event TenantNotesRetrieveCompleted of type
        ''' TenantNotesRetrieveCompletedEventHandler. The three names come from one stem:
        ''' "TenantNotesRetrieve" + "OperationCompleted" gives this field, and "TenantNotesRetrieve"
        ''' + "Completed" gives the event. A rename has to change the field, the event and the
        ''' handler type together.
        ''' </summary>
        Private TenantNotesRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The stem SiteLinkeSignAndeFilesRetrieve is used exactly as written here and in
        ''' SiteLinkeSignAndeFilesRetrieveCompleted. Respelling it in only one of the two places
        ''' breaks the name pairing.
        ''' </summary>
        Private SiteLinkeSignAndeFilesRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitAdd and UnitDelete have separate slots. Assigning a callback here leaves
        ''' UnitDeleteOperationCompleted as it was, so each of the two needs its own assignment.
        ''' </summary>
        Private UnitAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is Private, so code outside CallCenterWs cannot read or set it. Other classes
        ''' reach UnitDelete completion only through the public UnitDeleteCompleted event.
        ''' </summary>
        Private UnitDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like the other callback fields, this one is Nothing on a new instance. Calling Invoke on
        ''' it before anything assigns it throws a NullReferenceException, so it must be assigned or
        ''' checked first.
        ''' </summary>
        Private UnitStatusUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitContentsUpdate and UnitContentsRetrieve, the next field, differ only in the verb.
        ''' They pair with UnitContentsUpdateCompleted and UnitContentsRetrieveCompleted
        ''' respectively. Assigning the wrong one of the two leaves the intended slot Nothing.
        ''' </summary>
        Private UnitContentsUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Retrieve counterpart of the field above. Its event is UnitContentsRetrieveCompleted, and
        ''' it has no shared state with the update slot.
        ''' </summary>
        Private UnitContentsRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' BulletinBoardInsert keeps its own slot and pairs with BulletinBoardInsertCompleted. No
        ''' other field here starts with BulletinBoard.
        ''' </summary>
        Private BulletinBoardInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' POSItemsRetrieve uses the plural "Items", while the four fields after it use the
        ''' singular "POSItem", so this group has five slots. A text search for "POSItems" finds
        ''' only this operation, but "POSItem" matches all five.
        ''' </summary>
        Private POSItemsRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with POSItemUpdateInStockQuantityCompleted. No other field here has the word
        ''' InStock, so this update has no versioned twin in the list.
        ''' </summary>
        Private POSItemUpdateInStockQuantityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shares the AddToLedger ending with InsuranceCoverageAddToLedger and ChargeAddToLedger.
        ''' The three are separate slots, each with its own Completed event.
        ''' </summary>
        Private POSItemAddToLedgerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' POSItemPayment and POSItemPaymentWithDiscount are distinct names. A handler attached to
        ''' POSItemPaymentCompleted is attached to that event only, not to
        ''' POSItemPaymentWithDiscountCompleted.
        ''' </summary>
        Private POSItemPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The WithDiscount suffix also appears on MoveInCostRetrieveWithDiscount,
        ''' MoveInWithDiscount and CustomerAccountsBalanceDetailsWithDiscount. None of those shares
        ''' a slot with this POS variant.
        ''' </summary>
        Private POSItemPaymentWithDiscountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaidThroughDateByLedgerID is one of five ByLedgerID names in this list, along with
        ''' ChargesAndPaymentsByLedgerID, ChargesAllByLedgerID, PaymentsByLedgerID and
        ''' LedgerStatementByLedgerID. Each keeps its own field and event.
        ''' </summary>
        Private PaidThroughDateByLedgerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ChargeDescriptionsRetrieve pairs with ChargeDescriptionsRetrieveCompleted. It is
        ''' separate from the Charge update slots, ChargeDateUpdate and ChargePriceUpdate.
        ''' </summary>
        Private ChargeDescriptionsRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ChargesAndPaymentsByLedgerID, ChargesAllByLedgerID and PaymentsByLedgerID are three
        ''' separate slots even though their names overlap. Attach handlers to whichever of the
        ''' three events matches the operation actually used.
        ''' </summary>
        Private ChargesAndPaymentsByLedgerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PromotionsRetrieve pairs with PromotionsRetrieveCompleted. Its name shares no prefix
        ''' with the DiscountPlan fields that follow.
        ''' </summary>
        Private PromotionsRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DiscountPlansRetrieve uses the plural "Plans". DiscountPlanUpdate,
        ''' DiscountPlanUnitTypesList and DiscountPlanUpdateSimple further down use the singular, so
        ''' searching for one spelling misses the other.
        ''' </summary>
        Private DiscountPlansRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IncludingDisabled makes this a separate slot from DiscountPlansRetrieve just above, with
        ''' its own event, DiscountPlansRetrieveIncludingDisabledCompleted.
        ''' </summary>
        Private DiscountPlansRetrieveIncludingDisabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsuranceCoverageRetrieve is distinct from InsuranceRateUpdate later in the list. The
        ''' two share only the word Insurance, not a slot.
        ''' </summary>
        Private InsuranceCoverageRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with InsuranceCoverageAddToLedgerCompleted. Its retrieve counterpart is the field
        ''' just above.
        ''' </summary>
        Private InsuranceCoverageAddToLedgerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LedgerProofOfInsuranceUpdate starts with Ledger, as do LedgerBillingDayUpdate,
        ''' LedgerInvoiceUpdate, LedgerVehicleUpdate, LedgerPurchaseOrderUpdate and
        ''' LedgerTransferToNewTenant. The declaration order does not keep them together, so find
        ''' them by name rather than by position.
        ''' </summary>
        Private LedgerProofOfInsuranceUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' EmployeeLogin and EmployeeLoginCCC are two slots. The longer one's event is
        ''' EmployeeLoginCCCCompleted, where the three C's of the stem run straight into the C of
        ''' Completed, making four in a row.
        ''' </summary>
        Private EmployeeLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SiteSearchByPostalCode is separate from PostalCodeOwnerMarketsList, which holds the
        ''' other name with PostalCode in it.
        ''' </summary>
        Private SiteSearchByPostalCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with UnitTypePriceListCompleted. Its _v2 sibling, declared next, pairs with
        ''' UnitTypePriceList_v2Completed.
        ''' </summary>
        Private UnitTypePriceListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitTypePriceList and UnitTypePriceList_v2 keep separate slots. Assigning one leaves the
        ''' other unchanged, and the same holds for every _v2, _v3, _v4 and _v5 pair in this list.
        ''' </summary>
        Private UnitTypePriceList_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CorpUser and Employee fields come in matching operations: List, SecurityUnlock, Disable
        ''' and PasswordReset. That makes four CorpUser slots and four Employee slots, eight in all,
        ''' with no slot shared across the two prefixes.
        ''' </summary>
        Private CorpUserListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' EmployeeList pairs with EmployeeListCompleted. It does not share a slot with
        ''' CorpUserList just above.
        ''' </summary>
        Private EmployeeListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CorpUserSecurityUnlock pairs with CorpUserSecurityUnlockCompleted. The Employee version
        ''' is the next field.
        ''' </summary>
        Private CorpUserSecurityUnlockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' EmployeeSecurityUnlock pairs with EmployeeSecurityUnlockCompleted.
        ''' </summary>
        Private EmployeeSecurityUnlockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CorpUserDisable pairs with CorpUserDisableCompleted. The Employee version is the next
        ''' field.
        ''' </summary>
        Private CorpUserDisableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' EmployeeDisable pairs with EmployeeDisableCompleted.
        ''' </summary>
        Private EmployeeDisableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CorpUserPasswordReset pairs with CorpUserPasswordResetCompleted. The Employee version is
        ''' the next field.
        ''' </summary>
        Private CorpUserPasswordResetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' EmployeePasswordReset closes the CorpUser/Employee group and pairs with
        ''' EmployeePasswordResetCompleted.
        ''' </summary>
        Private EmployeePasswordResetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitStandardRateUpdate has three slots: plain, _v2 and _v3. UnitPushRateUpdate has two:
        ''' plain and _v2. The declarations interleave as Standard, Push, Standard_v2, Standard_v3,
        ''' Push_v2, so the _v2 two lines down belongs to Standard, not Push.
        ''' </summary>
        Private UnitStandardRateUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plain UnitPushRateUpdate. Its _v2 is declared after both Standard versions rather than
        ''' right after this line.
        ''' </summary>
        Private UnitPushRateUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Second of the three UnitStandardRateUpdate slots. It pairs with
        ''' UnitStandardRateUpdate_v2Completed.
        ''' </summary>
        Private UnitStandardRateUpdate_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Third UnitStandardRateUpdate slot. It pairs with UnitStandardRateUpdate_v3Completed, and
        ''' there is no Push _v3 to match it.
        ''' </summary>
        Private UnitStandardRateUpdate_v3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitPushRateUpdate_v2 pairs with UnitPushRateUpdate_v2Completed.
        ''' </summary>
        Private UnitPushRateUpdate_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' NationalMasterAccountsRetrieve is a different name from TenantUpdate_NationalAccount, so
        ''' the two keep separate slots and events.
        ''' </summary>
        Private NationalMasterAccountsRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CCProcessorSiteCurrentType and ACHProcessorSiteCurrentType, the next field, are parallel
        ''' names that differ only in their prefix. Each has its own Completed event.
        ''' </summary>
        Private CCProcessorSiteCurrentTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ACHProcessorSiteCurrentTypeCompleted.
        ''' </summary>
        Private ACHProcessorSiteCurrentTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationBillingInfoUpdate and ReservationBillingInfoByTenantID mirror
        ''' TenantBillingInfoUpdate and TenantBillingInfoByTenantID at the end of the list. That is
        ''' four separate slots, split between the Reservation and Tenant prefixes.
        ''' </summary>
        Private ReservationBillingInfoUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationBillingInfoByTenantID pairs with ReservationBillingInfoByTenantIDCompleted.
        ''' </summary>
        Private ReservationBillingInfoByTenantIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScheduleMoveOut and MoveOut are different names and slots. A handler on MoveOutCompleted
        ''' is not attached to ScheduleMoveOutCompleted.
        ''' </summary>
        Private ScheduleMoveOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PhoneIntegrationPushCallInformation pairs with
        ''' PhoneIntegrationPushCallInformationCompleted.
        ''' </summary>
        Private PhoneIntegrationPushCallInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The competitor group has three CompetitorTracking slots (List, Add, Update) and two
        ''' Competitor slots (Add, Update). CompetitorAdd and CompetitorTrackingAdd are different
        ''' names and slots.
        ''' </summary>
        Private CompetitorTrackingListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CompetitorTrackingAdd pairs with CompetitorTrackingAddCompleted.
        ''' </summary>
        Private CompetitorTrackingAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CompetitorTrackingUpdate pairs with CompetitorTrackingUpdateCompleted.
        ''' </summary>
        Private CompetitorTrackingUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CompetitorAdd has no Tracking in its name. Its event is CompetitorAddCompleted.
        ''' </summary>
        Private CompetitorAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CompetitorUpdate pairs with CompetitorUpdateCompleted.
        ''' </summary>
        Private CompetitorUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' KeypadZonesRetrieve pairs with KeypadZonesRetrieveCompleted.
        ''' </summary>
        Private KeypadZonesRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TimeZonesRetrieve pairs with TimeZonesRetrieveCompleted. It is a separate slot from
        ''' KeypadZonesRetrieve even though both names end in ZonesRetrieve.
        ''' </summary>
        Private TimeZonesRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScheduleTenantRateChange has two slots, plain and _v2, each with its own Completed
        ''' event.
        ''' </summary>
        Private ScheduleTenantRateChangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ScheduleTenantRateChange_v2Completed.
        ''' </summary>
        Private ScheduleTenantRateChange_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PostalCodeOwnerMarketsList pairs with PostalCodeOwnerMarketsListCompleted.
        ''' </summary>
        Private PostalCodeOwnerMarketsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The four CallStoredProcedure variants each have their own slot and their own Completed
        ''' event, so handling one variant's completion does not cover the others.
        ''' </summary>
        Private CallStoredProcedureOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with CallStoredProcedure_v2Completed, whose handler type is
        ''' CallStoredProcedure_v2CompletedEventHandler.
        ''' </summary>
        Private CallStoredProcedure_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with CallStoredProcedure_v3Completed.
        ''' </summary>
        Private CallStoredProcedure_v3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with CallStoredProcedure_v4Completed, the highest version of the four in this
        ''' list.
        ''' </summary>
        Private CallStoredProcedure_v4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SiteLinkeSign stem appears on seven slots here: AndeFilesRetrieve, CreateLeaseURL,
        ''' CreateLeaseURL_v2, CreateDocumentURL, GenerateDownloadUrl, PreviewLeaseURL and
        ''' PreviewDocumentURL. Each has its own event.
        ''' </summary>
        Private SiteLinkeSignCreateLeaseURLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CreateLeaseURL_v2 is separate from the plain CreateLeaseURL. It pairs with
        ''' SiteLinkeSignCreateLeaseURL_v2Completed.
        ''' </summary>
        Private SiteLinkeSignCreateLeaseURL_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CreateDocumentURL pairs with SiteLinkeSignCreateDocumentURLCompleted. Its Preview
        ''' counterpart is SiteLinkeSignPreviewDocumentURL.
        ''' </summary>
        Private SiteLinkeSignCreateDocumentURLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name ends in "Url" where its neighbors end in "URL". Visual Basic identifiers are
        ''' case-insensitive, so SiteLinkeSignGenerateDownloadURLOperationCompleted would refer to
        ''' this same field. A new field spelled that way would collide with it.
        ''' </summary>
        Private SiteLinkeSignGenerateDownloadUrlOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FormsRetrieve pairs with FormsRetrieveCompleted.
        ''' </summary>
        Private FormsRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Second of the two EmployeeLogin slots. Its event is EmployeeLoginCCCCompleted, not
        ''' EmployeeLoginCompleted.
        ''' </summary>
        Private EmployeeLoginCCCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CustomBillingDateCharges pairs with CustomBillingDateChargesCompleted.
        ''' </summary>
        Private CustomBillingDateChargesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DiscountPlanUpdate and DiscountPlanUpdateSimple are two slots. A handler on one event is
        ''' not attached to the other.
        ''' </summary>
        Private DiscountPlanUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DiscountPlanUnitTypesList pairs with DiscountPlanUnitTypesListCompleted.
        ''' </summary>
        Private DiscountPlanUnitTypesListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DiscountPlanUpdateSimple pairs with DiscountPlanUpdateSimpleCompleted.
        ''' </summary>
        Private DiscountPlanUpdateSimpleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Three slots share the ReservationFeeAdd prefix: ReservationFeeAdd,
        ''' ReservationFeeAddWithSource and this ForMobileStorage one. This field sits far from the
        ''' other two, and each has a separate event.
        ''' </summary>
        Private ReservationFeeAddWithSourceForMobileStorageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The four RefundPayment slots are Cash, Check, CreditCard and ApplyToDifferentUnit, each
        ''' with its own Completed event.
        ''' </summary>
        Private RefundPaymentCashOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RefundPaymentCheck pairs with RefundPaymentCheckCompleted.
        ''' </summary>
        Private RefundPaymentCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RefundPaymentCreditCard pairs with RefundPaymentCreditCardCompleted.
        ''' </summary>
        Private RefundPaymentCreditCardOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RefundPaymentApplyToDifferentUnit pairs with RefundPaymentApplyToDifferentUnitCompleted.
        ''' </summary>
        Private RefundPaymentApplyToDifferentUnitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ChargesAllByLedgerID pairs with ChargesAllByLedgerIDCompleted.
        ''' </summary>
        Private ChargesAllByLedgerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ChargeDateUpdate and ChargePriceUpdate, the next field, are separate update slots.
        ''' </summary>
        Private ChargeDateUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ChargePriceUpdate pairs with ChargePriceUpdateCompleted.
        ''' </summary>
        Private ChargePriceUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ApplyCredit pairs with ApplyCreditCompleted.
        ''' </summary>
        Private ApplyCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PreviewLeaseURL is distinct from CreateLeaseURL and CreateLeaseURL_v2. It pairs with
        ''' SiteLinkeSignPreviewLeaseURLCompleted.
        ''' </summary>
        Private SiteLinkeSignPreviewLeaseURLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PreviewDocumentURL pairs with SiteLinkeSignPreviewDocumentURLCompleted.
        ''' </summary>
        Private SiteLinkeSignPreviewDocumentURLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' There are four CallTrackingCampaigns slots: Retrieve, Add, Update and Delete. They are
        ''' declared together.
        ''' </summary>
        Private CallTrackingCampaignsRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CallTrackingCampaignsAdd pairs with CallTrackingCampaignsAddCompleted.
        ''' </summary>
        Private CallTrackingCampaignsAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CallTrackingCampaignsUpdate pairs with CallTrackingCampaignsUpdateCompleted.
        ''' </summary>
        Private CallTrackingCampaignsUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CallTrackingCampaignsDelete pairs with CallTrackingCampaignsDeleteCompleted.
        ''' </summary>
        Private CallTrackingCampaignsDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MarketingSources Add, Update and Delete are declared here. Retrieve for the same stem is
        ''' declared much further down, beside TenantMarketingUpdate.
        ''' </summary>
        Private MarketingSourcesAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MarketingSourcesUpdate pairs with MarketingSourcesUpdateCompleted.
        ''' </summary>
        Private MarketingSourcesUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MarketingSourcesDelete pairs with MarketingSourcesDeleteCompleted.
        ''' </summary>
        Private MarketingSourcesDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LedgerTransferToNewTenant pairs with LedgerTransferToNewTenantCompleted.
        ''' </summary>
        Private LedgerTransferToNewTenantOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' JavascriptEncryptionPublicKeyRetrieve and JavascriptEncryptionTest are two slots under
        ''' one prefix.
        ''' </summary>
        Private JavascriptEncryptionPublicKeyRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' JavascriptEncryptionTest pairs with JavascriptEncryptionTestCompleted.
        ''' </summary>
        Private JavascriptEncryptionTestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The TenantNew group has three slots: TenantNew, TenantNewDetailed and
        ''' TenantNewDetailed_v2.
        ''' </summary>
        Private TenantNewOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantNewDetailed pairs with TenantNewDetailedCompleted.
        ''' </summary>
        Private TenantNewDetailedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantNewDetailed_v2 pairs with TenantNewDetailed_v2Completed.
        ''' </summary>
        Private TenantNewDetailed_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantInfoByTenantID pairs with TenantInfoByTenantIDCompleted.
        ''' </summary>
        Private TenantInfoByTenantIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantInvoicesByTenantID pairs with TenantInvoicesByTenantIDCompleted.
        ''' </summary>
        Private TenantInvoicesByTenantIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Seven slots start with MoveInCostRetrieve: plain, _28DayBilling, WithDiscount,
        ''' WithDiscount_28DayBilling, WithDiscount_28DayBilling_Reservation,
        ''' WithDiscount_Reservation and WithPushRate. CustomerAccountsBalanceDetailsWithDiscount is
        ''' declared in the middle of them.
        ''' </summary>
        Private MoveInCostRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The _28DayBilling fields are distinct from the plain move-in cost and move-in fields.
        ''' Each needs its own assignment and its own event handler.
        ''' </summary>
        Private MoveInCostRetrieve_28DayBillingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInCostRetrieveWithDiscount pairs with MoveInCostRetrieveWithDiscountCompleted.
        ''' </summary>
        Private MoveInCostRetrieveWithDiscountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field sits among the MoveInCostRetrieve slots but belongs to the CustomerAccounts
        ''' names. It is distinct from CustomerAccountsBalanceDetails and
        ''' CustomerAccountsBalanceDetailsWithPrepayment further down.
        ''' </summary>
        Private CustomerAccountsBalanceDetailsWithDiscountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInCostRetrieveWithDiscount_28DayBilling pairs with
        ''' MoveInCostRetrieveWithDiscount_28DayBillingCompleted.
        ''' </summary>
        Private MoveInCostRetrieveWithDiscount_28DayBillingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name combines the _28DayBilling and _Reservation suffixes. It is a separate slot
        ''' from both MoveInCostRetrieveWithDiscount_28DayBilling and
        ''' MoveInCostRetrieveWithDiscount_Reservation.
        ''' </summary>
        Private MoveInCostRetrieveWithDiscount_28DayBilling_ReservationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uses the _Reservation suffix without _28DayBilling. Its event is
        ''' MoveInCostRetrieveWithDiscount_ReservationCompleted.
        ''' </summary>
        Private MoveInCostRetrieveWithDiscount_ReservationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInCostRetrieveWithPushRate pairs with MoveInCostRetrieveWithPushRateCompleted.
        ''' </summary>
        Private MoveInCostRetrieveWithPushRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Ten slots follow for the move-in operations: MoveIn; MoveInReservation plain, _v2, _v3
        ''' and _28DayBilling; and MoveInWithDiscount plain, _28DayBilling, _v2, _v3 and _v4.
        ''' MoveInOutList further down is a separate name.
        ''' </summary>
        Private MoveInOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInReservation pairs with MoveInReservationCompleted.
        ''' </summary>
        Private MoveInReservationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInReservation_v2 pairs with MoveInReservation_v2Completed.
        ''' </summary>
        Private MoveInReservation_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInReservation_v3 pairs with MoveInReservation_v3Completed.
        ''' </summary>
        Private MoveInReservation_v3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInReservation_28DayBilling pairs with MoveInReservation_28DayBillingCompleted.
        ''' </summary>
        Private MoveInReservation_28DayBillingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInWithDiscount pairs with MoveInWithDiscountCompleted.
        ''' </summary>
        Private MoveInWithDiscountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' In this group the _28DayBilling variant is declared before the numbered versions. Its
        ''' event is MoveInWithDiscount_28DayBillingCompleted.
        ''' </summary>
        Private MoveInWithDiscount_28DayBillingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInWithDiscount_v2 pairs with MoveInWithDiscount_v2Completed.
        ''' </summary>
        Private MoveInWithDiscount_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInWithDiscount_v3 pairs with MoveInWithDiscount_v3Completed.
        ''' </summary>
        Private MoveInWithDiscount_v3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInWithDiscount_v4 pairs with MoveInWithDiscount_v4Completed.
        ''' </summary>
        Private MoveInWithDiscount_v4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveOut pairs with MoveOutCompleted. ScheduleMoveOut has a separate slot.
        ''' </summary>
        Private MoveOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four TenantUpdate slots use an underscore: plain, _v2, _AdditionalContact and
        ''' _NationalAccount. Only _v2 is a version suffix. TenantUpdateMilitary has no underscore
        ''' and is a separate name again.
        ''' </summary>
        Private TenantUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantUpdate_v2 pairs with TenantUpdate_v2Completed.
        ''' </summary>
        Private TenantUpdate_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantUpdate_AdditionalContact pairs with TenantUpdate_AdditionalContactCompleted.
        ''' </summary>
        Private TenantUpdate_AdditionalContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantUpdate_NationalAccount pairs with TenantUpdate_NationalAccountCompleted.
        ''' </summary>
        Private TenantUpdate_NationalAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' There are three TenantImage slots: Upload, PathUpdate and PathRetrieve.
        ''' </summary>
        Private TenantImageUploadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantImagePathUpdate pairs with TenantImagePathUpdateCompleted.
        ''' </summary>
        Private TenantImagePathUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantImagePathRetrieve pairs with TenantImagePathRetrieveCompleted.
        ''' </summary>
        Private TenantImagePathRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PurchaseOrderNumberRetrieve and PurchaseOrderNumberUpdate are separate from
        ''' LedgerPurchaseOrderUpdate.
        ''' </summary>
        Private PurchaseOrderNumberRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PurchaseOrderNumberUpdate pairs with PurchaseOrderNumberUpdateCompleted.
        ''' </summary>
        Private PurchaseOrderNumberUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Seven slots start with UnitsInformation: plain, _v2, _v3, ByUnitName, ByUnitID,
        ''' AvailableUnitsOnly and AvailableUnitsOnly_v2.
        ''' </summary>
        Private UnitsInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitsInformation_v2 pairs with UnitsInformation_v2Completed.
        ''' </summary>
        Private UnitsInformation_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitsInformation_v3 pairs with UnitsInformation_v3Completed.
        ''' </summary>
        Private UnitsInformation_v3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ByUnitName and ByUnitID, the next field, are separate slots. They are easy to confuse by
        ''' name.
        ''' </summary>
        Private UnitsInformationByUnitNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitsInformationByUnitID pairs with UnitsInformationByUnitIDCompleted.
        ''' </summary>
        Private UnitsInformationByUnitIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitsInformationAvailableUnitsOnly pairs with
        ''' UnitsInformationAvailableUnitsOnlyCompleted. Its _v2 is declared next.
        ''' </summary>
        Private UnitsInformationAvailableUnitsOnlyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UnitsInformationAvailableUnitsOnly_v2 pairs with
        ''' UnitsInformationAvailableUnitsOnly_v2Completed.
        ''' </summary>
        Private UnitsInformationAvailableUnitsOnly_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MapShapesRetrieve pairs with MapShapesRetrieveCompleted.
        ''' </summary>
        Private MapShapesRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationFeeRetrieve is separate from the three ReservationFeeAdd slots.
        ''' </summary>
        Private ReservationFeeRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' There are four ReservationList slots: plain, _v2, _v3 and ByTenantID.
        ''' </summary>
        Private ReservationListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationList_v2 pairs with ReservationList_v2Completed.
        ''' </summary>
        Private ReservationList_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationList_v3 pairs with ReservationList_v3Completed.
        ''' </summary>
        Private ReservationList_v3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationListByTenantID pairs with ReservationListByTenantIDCompleted.
        ''' </summary>
        Private ReservationListByTenantIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantConnectSettingsRetrieve and TenantConnectSettingsUpdate form a pair of separate
        ''' slots.
        ''' </summary>
        Private TenantConnectSettingsRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantConnectSettingsUpdate pairs with TenantConnectSettingsUpdateCompleted.
        ''' </summary>
        Private TenantConnectSettingsUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MoveInOutList starts with MoveIn but is not part of the MoveIn group above. Its event is
        ''' MoveInOutListCompleted.
        ''' </summary>
        Private MoveInOutListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GateAccessData pairs with GateAccessDataCompleted.
        ''' </summary>
        Private GateAccessDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ProrationInformationRetrieve pairs with ProrationInformationRetrieveCompleted.
        ''' </summary>
        Private ProrationInformationRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Retrieve slot for MarketingSources. Its Add, Update and Delete counterparts
        ''' are declared much earlier in the list.
        ''' </summary>
        Private MarketingSourcesRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantMarketingUpdate pairs with TenantMarketingUpdateCompleted.
        ''' </summary>
        Private TenantMarketingUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantUpdateMilitary has no underscore after TenantUpdate. Writing TenantUpdate_Military
        ''' would name a different identifier.
        ''' </summary>
        Private TenantUpdateMilitaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantExitSurveyUpdate pairs with TenantExitSurveyUpdateCompleted.
        ''' </summary>
        Private TenantExitSurveyUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantLoginAndSecurityUpdate is separate from TenantLogin. A handler on
        ''' TenantLoginCompleted is not attached to this operation's event.
        ''' </summary>
        Private TenantLoginAndSecurityUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LedgerBillingDayUpdate starts the run of four Ledger update slots: BillingDay, Invoice,
        ''' Vehicle and PurchaseOrder.
        ''' </summary>
        Private LedgerBillingDayUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsuranceRateUpdate sits among the Ledger update slots but has a different prefix. Its
        ''' event is InsuranceRateUpdateCompleted.
        ''' </summary>
        Private InsuranceRateUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LedgerInvoiceUpdate pairs with LedgerInvoiceUpdateCompleted.
        ''' </summary>
        Private LedgerInvoiceUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LedgerVehicleUpdate pairs with LedgerVehicleUpdateCompleted.
        ''' </summary>
        Private LedgerVehicleUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LedgerPurchaseOrderUpdate pairs with LedgerPurchaseOrderUpdateCompleted.
        ''' </summary>
        Private LedgerPurchaseOrderUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeliveryFeeRetrieve pairs with DeliveryFeeRetrieveCompleted.
        ''' </summary>
        Private DeliveryFeeRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RentTaxRatesRetrieve pairs with RentTaxRatesRetrieveCompleted.
        ''' </summary>
        Private RentTaxRatesRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each payment variant has its own slot and event, split by method (cash, check, ACH, bank
        ''' transfer), by source, and by version. A handler attached to PaymentSimpleCompleted does
        ''' not see completions of the other variants.
        ''' </summary>
        Private PaymentSimpleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSimpleWithSource has two versions, plain and _v2.
        ''' </summary>
        Private PaymentSimpleWithSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSimpleWithSource_v2 pairs with PaymentSimpleWithSource_v2Completed.
        ''' </summary>
        Private PaymentSimpleWithSource_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSimpleBankTransferWithSource has no plain version without WithSource in this
        ''' list.
        ''' </summary>
        Private PaymentSimpleBankTransferWithSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentMultiple is the only stem here with Multiple rather than Simple. It has two
        ''' versions, plain and _v2.
        ''' </summary>
        Private PaymentMultipleWithSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentMultipleWithSource_v2 pairs with PaymentMultipleWithSource_v2Completed.
        ''' </summary>
        Private PaymentMultipleWithSource_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSimpleWithPrepaidDiscount pairs with PaymentSimpleWithPrepaidDiscountCompleted.
        ''' </summary>
        Private PaymentSimpleWithPrepaidDiscountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cash, Check and ACH each come as a plain slot and a WithSource slot, giving six slots
        ''' from here through PaymentSimpleACHWithSource.
        ''' </summary>
        Private PaymentSimpleCashOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSimpleCashWithSource pairs with PaymentSimpleCashWithSourceCompleted.
        ''' </summary>
        Private PaymentSimpleCashWithSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSimpleCheck pairs with PaymentSimpleCheckCompleted.
        ''' </summary>
        Private PaymentSimpleCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSimpleCheckWithSource pairs with PaymentSimpleCheckWithSourceCompleted.
        ''' </summary>
        Private PaymentSimpleCheckWithSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSimpleACH pairs with PaymentSimpleACHCompleted.
        ''' </summary>
        Private PaymentSimpleACHOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSimpleACHWithSource pairs with PaymentSimpleACHWithSourceCompleted.
        ''' </summary>
        Private PaymentSimpleACHWithSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationFeeAdd pairs with ReservationFeeAddCompleted.
        ''' </summary>
        Private ReservationFeeAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationFeeAddWithSource is separate from its ForMobileStorage variant declared
        ''' earlier.
        ''' </summary>
        Private ReservationFeeAddWithSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ChargeAddToLedger pairs with ChargeAddToLedgerCompleted.
        ''' </summary>
        Private ChargeAddToLedgerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' There are three ConvenienceFee slots: Retrieve, Add and Remove.
        ''' </summary>
        Private ConvenienceFeeRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ConvenienceFeeAdd pairs with ConvenienceFeeAddCompleted.
        ''' </summary>
        Private ConvenienceFeeAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ConvenienceFeeRemove pairs with ConvenienceFeeRemoveCompleted.
        ''' </summary>
        Private ConvenienceFeeRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LedgersByTenantID pairs with LedgersByTenantIDCompleted.
        ''' </summary>
        Private LedgersByTenantIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentsByLedgerID pairs with PaymentsByLedgerIDCompleted.
        ''' </summary>
        Private PaymentsByLedgerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LedgerStatementByLedgerID pairs with LedgerStatementByLedgerIDCompleted.
        ''' </summary>
        Private LedgerStatementByLedgerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four slots from here start with CustomerAccounts: BalanceDetails,
        ''' BalanceDetailsWithPrepayment, ChargesWithPrepayment and MakeFutureCharges. The
        ''' WithDiscount one is declared earlier.
        ''' </summary>
        Private CustomerAccountsBalanceDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CustomerAccountsBalanceDetailsWithPrepayment pairs with
        ''' CustomerAccountsBalanceDetailsWithPrepaymentCompleted.
        ''' </summary>
        Private CustomerAccountsBalanceDetailsWithPrepaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CustomerAccountsChargesWithPrepayment pairs with
        ''' CustomerAccountsChargesWithPrepaymentCompleted.
        ''' </summary>
        Private CustomerAccountsChargesWithPrepaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CustomerAccountsMakeFutureCharges pairs with CustomerAccountsMakeFutureChargesCompleted.
        ''' </summary>
        Private CustomerAccountsMakeFutureChargesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SiteInformation pairs with SiteInformationCompleted.
        ''' </summary>
        Private SiteInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentSettings pairs with PaymentSettingsCompleted.
        ''' </summary>
        Private PaymentSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Six slots from here start with ReservationNew: ReservationNew, ReservationNewWithSource
        ''' and WithSource _v2 through _v5.
        ''' </summary>
        Private ReservationNewOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationNewWithSource pairs with ReservationNewWithSourceCompleted.
        ''' </summary>
        Private ReservationNewWithSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationNewWithSource_v2 pairs with ReservationNewWithSource_v2Completed.
        ''' </summary>
        Private ReservationNewWithSource_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationNewWithSource_v3 pairs with ReservationNewWithSource_v3Completed.
        ''' </summary>
        Private ReservationNewWithSource_v3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationNewWithSource_v4 pairs with ReservationNewWithSource_v4Completed.
        ''' </summary>
        Private ReservationNewWithSource_v4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationNewWithSource_v5 pairs with ReservationNewWithSource_v5Completed.
        ''' </summary>
        Private ReservationNewWithSource_v5OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' There are three ReservationUpdate slots: plain, _v2 and _v3.
        ''' </summary>
        Private ReservationUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationUpdate_v2 pairs with ReservationUpdate_v2Completed.
        ''' </summary>
        Private ReservationUpdate_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationUpdate_v3 pairs with ReservationUpdate_v3Completed.
        ''' </summary>
        Private ReservationUpdate_v3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationNoteInsert uses the singular "Note", while ReservationNotesRetrieve uses the
        ''' plural.
        ''' </summary>
        Private ReservationNoteInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationNotesRetrieve pairs with ReservationNotesRetrieveCompleted.
        ''' </summary>
        Private ReservationNotesRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Six slots start with TenantList: plain, Detailed, Detailed_v2, Detailed_v3 and
        ''' DetailedMovedInTenantsOnly. TenantSearchDetailed is declared between them and is a
        ''' separate name.
        ''' </summary>
        Private TenantListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantListDetailed pairs with TenantListDetailedCompleted.
        ''' </summary>
        Private TenantListDetailedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantListDetailed_v2 pairs with TenantListDetailed_v2Completed.
        ''' </summary>
        Private TenantListDetailed_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantListDetailed_v3 pairs with TenantListDetailed_v3Completed.
        ''' </summary>
        Private TenantListDetailed_v3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantSearchDetailed pairs with TenantSearchDetailedCompleted.
        ''' </summary>
        Private TenantSearchDetailedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantListDetailedMovedInTenantsOnly pairs with
        ''' TenantListDetailedMovedInTenantsOnlyCompleted.
        ''' </summary>
        Private TenantListDetailedMovedInTenantsOnlyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantIDByUnitNameOrAccessCode pairs with TenantIDByUnitNameOrAccessCodeCompleted.
        ''' </summary>
        Private TenantIDByUnitNameOrAccessCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantSMSOptInUpdate and TenantEmailOptInUpdate are separate slots.
        ''' </summary>
        Private TenantSMSOptInUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantEmailOptInUpdate pairs with TenantEmailOptInUpdateCompleted.
        ''' </summary>
        Private TenantEmailOptInUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LeadGeneration pairs with LeadGenerationCompleted.
        ''' </summary>
        Private LeadGenerationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantLogin pairs with TenantLoginCompleted.
        ''' </summary>
        Private TenantLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PaymentTypesRetrieve pairs with PaymentTypesRetrieveCompleted.
        ''' </summary>
        Private PaymentTypesRetrieveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantBillingInfoByTenantID pairs with TenantBillingInfoByTenantIDCompleted.
        ''' </summary>
        Private TenantBillingInfoByTenantIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenantBillingInfoUpdate is the last callback slot declared. It pairs with
        ''' TenantBillingInfoUpdateCompleted.
        ''' </summary>
        Private TenantBillingInfoUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A Boolean field starts as False, so a new instance reads as not set until something
        ''' assigns this flag. The name is kept as it stands.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event TenantNoteInsert_v2Completed As TenantNoteInsert_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event TenantNotesRetrieveCompleted As TenantNotesRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLinkeSignAndeFilesRetrieveCompleted As SiteLinkeSignAndeFilesRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitAddCompleted As UnitAddCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitDeleteCompleted As UnitDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitStatusUpdateCompleted As UnitStatusUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitContentsUpdateCompleted As UnitContentsUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitContentsRetrieveCompleted As UnitContentsRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event BulletinBoardInsertCompleted As BulletinBoardInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event POSItemsRetrieveCompleted As POSItemsRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event POSItemUpdateInStockQuantityCompleted As POSItemUpdateInStockQuantityCompletedEventHandler
        
        '''<remarks/>
        Public Event POSItemAddToLedgerCompleted As POSItemAddToLedgerCompletedEventHandler
        
        '''<remarks/>
        Public Event POSItemPaymentCompleted As POSItemPaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event POSItemPaymentWithDiscountCompleted As POSItemPaymentWithDiscountCompletedEventHandler
        
        '''<remarks/>
        Public Event PaidThroughDateByLedgerIDCompleted As PaidThroughDateByLedgerIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ChargeDescriptionsRetrieveCompleted As ChargeDescriptionsRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event ChargesAndPaymentsByLedgerIDCompleted As ChargesAndPaymentsByLedgerIDCompletedEventHandler
        
        '''<remarks/>
        Public Event PromotionsRetrieveCompleted As PromotionsRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscountPlansRetrieveCompleted As DiscountPlansRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscountPlansRetrieveIncludingDisabledCompleted As DiscountPlansRetrieveIncludingDisabledCompletedEventHandler
        
        '''<remarks/>
        Public Event InsuranceCoverageRetrieveCompleted As InsuranceCoverageRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event InsuranceCoverageAddToLedgerCompleted As InsuranceCoverageAddToLedgerCompletedEventHandler
        
        '''<remarks/>
        Public Event LedgerProofOfInsuranceUpdateCompleted As LedgerProofOfInsuranceUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeLoginCompleted As EmployeeLoginCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteSearchByPostalCodeCompleted As SiteSearchByPostalCodeCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitTypePriceListCompleted As UnitTypePriceListCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitTypePriceList_v2Completed As UnitTypePriceList_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event CorpUserListCompleted As CorpUserListCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeListCompleted As EmployeeListCompletedEventHandler
        
        '''<remarks/>
        Public Event CorpUserSecurityUnlockCompleted As CorpUserSecurityUnlockCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeSecurityUnlockCompleted As EmployeeSecurityUnlockCompletedEventHandler
        
        '''<remarks/>
        Public Event CorpUserDisableCompleted As CorpUserDisableCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeDisableCompleted As EmployeeDisableCompletedEventHandler
        
        '''<remarks/>
        Public Event CorpUserPasswordResetCompleted As CorpUserPasswordResetCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeePasswordResetCompleted As EmployeePasswordResetCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitStandardRateUpdateCompleted As UnitStandardRateUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitPushRateUpdateCompleted As UnitPushRateUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitStandardRateUpdate_v2Completed As UnitStandardRateUpdate_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event UnitStandardRateUpdate_v3Completed As UnitStandardRateUpdate_v3CompletedEventHandler
        
        '''<remarks/>
        Public Event UnitPushRateUpdate_v2Completed As UnitPushRateUpdate_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event NationalMasterAccountsRetrieveCompleted As NationalMasterAccountsRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event CCProcessorSiteCurrentTypeCompleted As CCProcessorSiteCurrentTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event ACHProcessorSiteCurrentTypeCompleted As ACHProcessorSiteCurrentTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationBillingInfoUpdateCompleted As ReservationBillingInfoUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationBillingInfoByTenantIDCompleted As ReservationBillingInfoByTenantIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ScheduleMoveOutCompleted As ScheduleMoveOutCompletedEventHandler
        
        '''<remarks/>
        Public Event PhoneIntegrationPushCallInformationCompleted As PhoneIntegrationPushCallInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event CompetitorTrackingListCompleted As CompetitorTrackingListCompletedEventHandler
        
        '''<remarks/>
        Public Event CompetitorTrackingAddCompleted As CompetitorTrackingAddCompletedEventHandler
        
        '''<remarks/>
        Public Event CompetitorTrackingUpdateCompleted As CompetitorTrackingUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event CompetitorAddCompleted As CompetitorAddCompletedEventHandler
        
        '''<remarks/>
        Public Event CompetitorUpdateCompleted As CompetitorUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event KeypadZonesRetrieveCompleted As KeypadZonesRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event TimeZonesRetrieveCompleted As TimeZonesRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event ScheduleTenantRateChangeCompleted As ScheduleTenantRateChangeCompletedEventHandler
        
        '''<remarks/>
        Public Event ScheduleTenantRateChange_v2Completed As ScheduleTenantRateChange_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event PostalCodeOwnerMarketsListCompleted As PostalCodeOwnerMarketsListCompletedEventHandler
        
        '''<remarks/>
        Public Event CallStoredProcedureCompleted As CallStoredProcedureCompletedEventHandler
        
        '''<remarks/>
        Public Event CallStoredProcedure_v2Completed As CallStoredProcedure_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event CallStoredProcedure_v3Completed As CallStoredProcedure_v3CompletedEventHandler
        
        '''<remarks/>
        Public Event CallStoredProcedure_v4Completed As CallStoredProcedure_v4CompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLinkeSignCreateLeaseURLCompleted As SiteLinkeSignCreateLeaseURLCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLinkeSignCreateLeaseURL_v2Completed As SiteLinkeSignCreateLeaseURL_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLinkeSignCreateDocumentURLCompleted As SiteLinkeSignCreateDocumentURLCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLinkeSignGenerateDownloadUrlCompleted As SiteLinkeSignGenerateDownloadUrlCompletedEventHandler
        
        '''<remarks/>
        Public Event FormsRetrieveCompleted As FormsRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeeLoginCCCCompleted As EmployeeLoginCCCCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomBillingDateChargesCompleted As CustomBillingDateChargesCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscountPlanUpdateCompleted As DiscountPlanUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscountPlanUnitTypesListCompleted As DiscountPlanUnitTypesListCompletedEventHandler
        
        '''<remarks/>
        Public Event DiscountPlanUpdateSimpleCompleted As DiscountPlanUpdateSimpleCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationFeeAddWithSourceForMobileStorageCompleted As ReservationFeeAddWithSourceForMobileStorageCompletedEventHandler
        
        '''<remarks/>
        Public Event RefundPaymentCashCompleted As RefundPaymentCashCompletedEventHandler
        
        '''<remarks/>
        Public Event RefundPaymentCheckCompleted As RefundPaymentCheckCompletedEventHandler
        
        '''<remarks/>
        Public Event RefundPaymentCreditCardCompleted As RefundPaymentCreditCardCompletedEventHandler
        
        '''<remarks/>
        Public Event RefundPaymentApplyToDifferentUnitCompleted As RefundPaymentApplyToDifferentUnitCompletedEventHandler
        
        '''<remarks/>
        Public Event ChargesAllByLedgerIDCompleted As ChargesAllByLedgerIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ChargeDateUpdateCompleted As ChargeDateUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event ChargePriceUpdateCompleted As ChargePriceUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event ApplyCreditCompleted As ApplyCreditCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLinkeSignPreviewLeaseURLCompleted As SiteLinkeSignPreviewLeaseURLCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLinkeSignPreviewDocumentURLCompleted As SiteLinkeSignPreviewDocumentURLCompletedEventHandler
        
        '''<remarks/>
        Public Event CallTrackingCampaignsRetrieveCompleted As CallTrackingCampaignsRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event CallTrackingCampaignsAddCompleted As CallTrackingCampaignsAddCompletedEventHandler
        
        '''<remarks/>
        Public Event CallTrackingCampaignsUpdateCompleted As CallTrackingCampaignsUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event CallTrackingCampaignsDeleteCompleted As CallTrackingCampaignsDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event MarketingSourcesAddCompleted As MarketingSourcesAddCompletedEventHandler
        
        '''<remarks/>
        Public Event MarketingSourcesUpdateCompleted As MarketingSourcesUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event MarketingSourcesDeleteCompleted As MarketingSourcesDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event LedgerTransferToNewTenantCompleted As LedgerTransferToNewTenantCompletedEventHandler
        
        '''<remarks/>
        Public Event JavascriptEncryptionPublicKeyRetrieveCompleted As JavascriptEncryptionPublicKeyRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event JavascriptEncryptionTestCompleted As JavascriptEncryptionTestCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantNewCompleted As TenantNewCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantNewDetailedCompleted As TenantNewDetailedCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantNewDetailed_v2Completed As TenantNewDetailed_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event TenantInfoByTenantIDCompleted As TenantInfoByTenantIDCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantInvoicesByTenantIDCompleted As TenantInvoicesByTenantIDCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInCostRetrieveCompleted As MoveInCostRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInCostRetrieve_28DayBillingCompleted As MoveInCostRetrieve_28DayBillingCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInCostRetrieveWithDiscountCompleted As MoveInCostRetrieveWithDiscountCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAccountsBalanceDetailsWithDiscountCompleted As CustomerAccountsBalanceDetailsWithDiscountCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInCostRetrieveWithDiscount_28DayBillingCompleted As MoveInCostRetrieveWithDiscount_28DayBillingCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInCostRetrieveWithDiscount_28DayBilling_ReservationCompleted As MoveInCostRetrieveWithDiscount_28DayBilling_ReservationCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInCostRetrieveWithDiscount_ReservationCompleted As MoveInCostRetrieveWithDiscount_ReservationCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInCostRetrieveWithPushRateCompleted As MoveInCostRetrieveWithPushRateCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInCompleted As MoveInCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInReservationCompleted As MoveInReservationCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInReservation_v2Completed As MoveInReservation_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInReservation_v3Completed As MoveInReservation_v3CompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInReservation_28DayBillingCompleted As MoveInReservation_28DayBillingCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInWithDiscountCompleted As MoveInWithDiscountCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInWithDiscount_28DayBillingCompleted As MoveInWithDiscount_28DayBillingCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInWithDiscount_v2Completed As MoveInWithDiscount_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInWithDiscount_v3Completed As MoveInWithDiscount_v3CompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInWithDiscount_v4Completed As MoveInWithDiscount_v4CompletedEventHandler
        
        '''<remarks/>
        Public Event MoveOutCompleted As MoveOutCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantUpdateCompleted As TenantUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantUpdate_v2Completed As TenantUpdate_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event TenantUpdate_AdditionalContactCompleted As TenantUpdate_AdditionalContactCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantUpdate_NationalAccountCompleted As TenantUpdate_NationalAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantImageUploadCompleted As TenantImageUploadCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantImagePathUpdateCompleted As TenantImagePathUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantImagePathRetrieveCompleted As TenantImagePathRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event PurchaseOrderNumberRetrieveCompleted As PurchaseOrderNumberRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event PurchaseOrderNumberUpdateCompleted As PurchaseOrderNumberUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitsInformationCompleted As UnitsInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitsInformation_v2Completed As UnitsInformation_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event UnitsInformation_v3Completed As UnitsInformation_v3CompletedEventHandler
        
        '''<remarks/>
        Public Event UnitsInformationByUnitNameCompleted As UnitsInformationByUnitNameCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitsInformationByUnitIDCompleted As UnitsInformationByUnitIDCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitsInformationAvailableUnitsOnlyCompleted As UnitsInformationAvailableUnitsOnlyCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitsInformationAvailableUnitsOnly_v2Completed As UnitsInformationAvailableUnitsOnly_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event MapShapesRetrieveCompleted As MapShapesRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationFeeRetrieveCompleted As ReservationFeeRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationListCompleted As ReservationListCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationList_v2Completed As ReservationList_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationList_v3Completed As ReservationList_v3CompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationListByTenantIDCompleted As ReservationListByTenantIDCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantConnectSettingsRetrieveCompleted As TenantConnectSettingsRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantConnectSettingsUpdateCompleted As TenantConnectSettingsUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveInOutListCompleted As MoveInOutListCompletedEventHandler
        
        '''<remarks/>
        Public Event GateAccessDataCompleted As GateAccessDataCompletedEventHandler
        
        '''<remarks/>
        Public Event ProrationInformationRetrieveCompleted As ProrationInformationRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event MarketingSourcesRetrieveCompleted As MarketingSourcesRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantMarketingUpdateCompleted As TenantMarketingUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantUpdateMilitaryCompleted As TenantUpdateMilitaryCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantExitSurveyUpdateCompleted As TenantExitSurveyUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantLoginAndSecurityUpdateCompleted As TenantLoginAndSecurityUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event LedgerBillingDayUpdateCompleted As LedgerBillingDayUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event InsuranceRateUpdateCompleted As InsuranceRateUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event LedgerInvoiceUpdateCompleted As LedgerInvoiceUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event LedgerVehicleUpdateCompleted As LedgerVehicleUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event LedgerPurchaseOrderUpdateCompleted As LedgerPurchaseOrderUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event DeliveryFeeRetrieveCompleted As DeliveryFeeRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event RentTaxRatesRetrieveCompleted As RentTaxRatesRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleCompleted As PaymentSimpleCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleWithSourceCompleted As PaymentSimpleWithSourceCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleWithSource_v2Completed As PaymentSimpleWithSource_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleBankTransferWithSourceCompleted As PaymentSimpleBankTransferWithSourceCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentMultipleWithSourceCompleted As PaymentMultipleWithSourceCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentMultipleWithSource_v2Completed As PaymentMultipleWithSource_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleWithPrepaidDiscountCompleted As PaymentSimpleWithPrepaidDiscountCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleCashCompleted As PaymentSimpleCashCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleCashWithSourceCompleted As PaymentSimpleCashWithSourceCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleCheckCompleted As PaymentSimpleCheckCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleCheckWithSourceCompleted As PaymentSimpleCheckWithSourceCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleACHCompleted As PaymentSimpleACHCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSimpleACHWithSourceCompleted As PaymentSimpleACHWithSourceCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationFeeAddCompleted As ReservationFeeAddCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationFeeAddWithSourceCompleted As ReservationFeeAddWithSourceCompletedEventHandler
        
        '''<remarks/>
        Public Event ChargeAddToLedgerCompleted As ChargeAddToLedgerCompletedEventHandler
        
        '''<remarks/>
        Public Event ConvenienceFeeRetrieveCompleted As ConvenienceFeeRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event ConvenienceFeeAddCompleted As ConvenienceFeeAddCompletedEventHandler
        
        '''<remarks/>
        Public Event ConvenienceFeeRemoveCompleted As ConvenienceFeeRemoveCompletedEventHandler
        
        '''<remarks/>
        Public Event LedgersByTenantIDCompleted As LedgersByTenantIDCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentsByLedgerIDCompleted As PaymentsByLedgerIDCompletedEventHandler
        
        '''<remarks/>
        Public Event LedgerStatementByLedgerIDCompleted As LedgerStatementByLedgerIDCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAccountsBalanceDetailsCompleted As CustomerAccountsBalanceDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAccountsBalanceDetailsWithPrepaymentCompleted As CustomerAccountsBalanceDetailsWithPrepaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAccountsChargesWithPrepaymentCompleted As CustomerAccountsChargesWithPrepaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAccountsMakeFutureChargesCompleted As CustomerAccountsMakeFutureChargesCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteInformationCompleted As SiteInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentSettingsCompleted As PaymentSettingsCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationNewCompleted As ReservationNewCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationNewWithSourceCompleted As ReservationNewWithSourceCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationNewWithSource_v2Completed As ReservationNewWithSource_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationNewWithSource_v3Completed As ReservationNewWithSource_v3CompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationNewWithSource_v4Completed As ReservationNewWithSource_v4CompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationNewWithSource_v5Completed As ReservationNewWithSource_v5CompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationUpdateCompleted As ReservationUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationUpdate_v2Completed As ReservationUpdate_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationUpdate_v3Completed As ReservationUpdate_v3CompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationNoteInsertCompleted As ReservationNoteInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event ReservationNotesRetrieveCompleted As ReservationNotesRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantListCompleted As TenantListCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantListDetailedCompleted As TenantListDetailedCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantListDetailed_v2Completed As TenantListDetailed_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event TenantListDetailed_v3Completed As TenantListDetailed_v3CompletedEventHandler
        
        '''<remarks/>
        Public Event TenantSearchDetailedCompleted As TenantSearchDetailedCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantListDetailedMovedInTenantsOnlyCompleted As TenantListDetailedMovedInTenantsOnlyCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantIDByUnitNameOrAccessCodeCompleted As TenantIDByUnitNameOrAccessCodeCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantSMSOptInUpdateCompleted As TenantSMSOptInUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantEmailOptInUpdateCompleted As TenantEmailOptInUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadGenerationCompleted As LeadGenerationCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantLoginCompleted As TenantLoginCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentTypesRetrieveCompleted As PaymentTypesRetrieveCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantBillingInfoByTenantIDCompleted As TenantBillingInfoByTenantIDCompletedEventHandler
        
        '''<remarks/>
        Public Event TenantBillingInfoUpdateCompleted As TenantBillingInfoUpdateCompletedEventHandler
        
    End Class
    
End Namespace

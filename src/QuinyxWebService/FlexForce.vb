Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="FlexForceBinding", [Namespace]:="https://api.quinyx.com/soap/FlexForce"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UnitEmployee)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(email)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ttFirstToExpireBalanceResultItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ttFirstToExpireBalanceItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ttBalanceResultItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ttBalanceItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(timeTrackerListItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(timeTracker)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(moveEmployee)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(JobSkill)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UpdateEmployeeSkill)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SkillItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SkillCategory)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ErrorMessage)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(FileAttachment)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(EmployeeAttachment)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(MailAttachment)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Mail)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(NeoGroup)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(NeoRole)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(GetTextItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(TextItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UpdateAgreement)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UpdateAgreementV2)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(EmployeeTime)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UpdateTimePunch)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(TimePunch)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(updateManualSalary)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Tag)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Skill)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UpdateShiftType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(EmployeeRolloutHours)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(badgeNo)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UpdateEmployeePortrait)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(WorkInUnit)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UpdateEmployee)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AgreementInfoByDate)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AbsenceRecord)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ProcessLeavesRecord)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AgreementTemplatesSalaryType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SalaryCostLimit)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SalaryCostPeriod)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(BankHoliday)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(OvertimePeriod)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AgreementTemplateV2)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(standardOvertime)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(bankHolidayManualSalary)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(bankHolidaysSalaryTypeRule)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(standardBankHoliday)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(EligibilityRule)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SalaryCompensation)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SocialCost)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(MinShiftLength)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(BreakCalculationRule)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AgreementSalary)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SalaryAdditionByDate)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SalaryAdditionByYear)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(NominalDayPerWeek)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(EmploymentRate)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(MonthlyHours)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AvailabilityTimePeriod)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AgreementV2)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(TemplateOverTime)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(TemplateRedDay)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(TemplateShift)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AgreementTemplate)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Role)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(District)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(GroupMember)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Group)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(empSkill)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(employeeSkill)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(GroupsRoles)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AdditionalFieldData)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Employee)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(reverseInfo)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(DeletedEmployee)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(otLevel)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(OvertimeMethod)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(agreementOvertimeMethod)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(punchRounding)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Task)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Shift)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Xtrawork)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(OverTime)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Vacation)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Agreement)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ScheduleCategorySkill)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(scheduleCategoryUnit)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ShiftCategory)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ScheduleTask)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ScheduleV3)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ShiftCategoriesTag)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SubShift)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ShiftRequest)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ScheduleV2)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Schedule)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(LeaveApplicationV2)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(LeaveApplication)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(LeaveReason)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Category)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UpdateDistrict)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Section)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(PayrollRaw)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(TagCustomField)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(PayrollTag)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(PayrollV2)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Payroll)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Customer)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UnitKeyV2)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(UnitKey)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Unit)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Geo)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(DeviatingOpenHours)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(StandardOpenHours)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Restaurant)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RestaurantKey))>  _
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This field and each SendOrPostCallback field below it has no initializer, so it holds
        ''' Nothing until code inside FlexForce assigns it. Invoking it while still Nothing throws a
        ''' NullReferenceException. SendOrPostCallback is the delegate shape that
        ''' SynchronizationContext.Post and Send accept: it takes one Object state argument and
        ''' returns nothing. Under a Windows Forms or WPF context, a callback posted that way runs
        ''' on the UI thread. Under the default context, Post queues it to a thread-pool thread.
        ''' These fields are Private instance fields, so each FlexForce object holds its own set and
        ''' only this class can read or replace them.
        ''' </summary>
        Private wsdlGetRestaurantsAPIKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from wsdlGetRestaurantsAPIKeyOperationCompleted above and
        ''' wsdlGetRestaurantOperationCompleted below. These names differ only by a suffix or one
        ''' letter, so check the full name when wiring one of them.
        ''' </summary>
        Private wsdlGetRestaurantsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with the event wsdlGetRestaurantCompleted. Adding a handler to that event with
        ''' AddHandler leaves this field as it was, because a field and an event are separate
        ''' members.
        ''' </summary>
        Private wsdlGetRestaurantOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigning with = replaces any delegate already stored here. To keep two targets, combine
        ''' them with System.Delegate.Combine and assign the result.
        ''' </summary>
        Private wsdlUpdateUnitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A stored delegate holds a reference to its target object, so that object stays reachable
        ''' while this FlexForce instance holds it. Assigning Nothing drops the reference.
        ''' </summary>
        Private wsdlCreateUnitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The APIKey and APIKeyV2 variants each keep their own field. Assigning or clearing one
        ''' leaves the other untouched.
        ''' </summary>
        Private wsdlGetUnitsAPIKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Built as wsdl + GetUnitsAPIKeyV2 + OperationCompleted, which matches the event
        ''' wsdlGetUnitsAPIKeyV2Completed declared further down.
        ''' </summary>
        Private wsdlGetUnitsAPIKeyV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Private access hides this field from classes that inherit FlexForce. Because the class
        ''' is declared Partial, any other Partial Class FlexForce block in the same namespace and
        ''' assembly can still reach it.
        ''' </summary>
        Private wsdlGetUnitsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Differs from wsdlGetUnitsOperationCompleted by a single s. A slip between the two still
        ''' compiles, since both names exist, and the wrong callback would run.
        ''' </summary>
        Private wsdlGetUnitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A delegate object can't change after it is created, so the method and target captured
        ''' here stay fixed until the field itself is reassigned.
        ''' </summary>
        Private wsdlGetCustomersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from the InitiateTransferToPayroll field that follows. Clearing one of these
        ''' two leaves the other's callback in place.
        ''' </summary>
        Private wsdlGetResultTransferToPayrollOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Calling Invoke(state) on the stored delegate passes state straight to the target method.
        ''' The SendOrPostCallback signature accepts Nothing as that state.
        ''' </summary>
        Private wsdlInitiateTransferToPayrollOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' First of the payroll fields, followed by GetSalaryPeriodLockStatus, GetPayrollV2 and
        ''' GetPayrollRaw. Each holds its own delegate.
        ''' </summary>
        Private wsdlGetPayrollOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Sits between the GetPayroll and GetPayrollV2 fields only by declaration order. The order
        ''' of fields in a class has no effect on how they behave.
        ''' </summary>
        Private wsdlGetSalaryPeriodLockStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Visual Basic compares names without regard to case, so
        ''' wsdlgetpayrollv2OperationCompleted written anywhere in FlexForce names this same field,
        ''' not a new one.
        ''' </summary>
        Private wsdlGetPayrollV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its paired event is wsdlGetPayrollRawCompleted, typed
        ''' wsdlGetPayrollRawCompletedEventHandler. If the operation name changes, rename both so
        ''' they stay in step.
        ''' </summary>
        Private wsdlGetPayrollRawOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Update and Get operations on Sections each have their own field, so a callback set
        ''' for the update is never reused for the read.
        ''' </summary>
        Private wsdlUpdateSectionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RaiseEvent on the paired wsdlGetSectionsCompleted does nothing when no handler is
        ''' attached. That rule belongs to events and does not carry over to this plain delegate
        ''' field.
        ''' </summary>
        Private wsdlGetSectionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' wsdlGetDistrictsOperationCompleted further down is a separate field, so a callback set
        ''' here is not visible through that one.
        ''' </summary>
        Private wsdlUpdateDistrictsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The event wsdlGetCategoriesCompleted uses its own delegate type,
        ''' wsdlGetCategoriesCompletedEventHandler, not SendOrPostCallback. The delegate stored here
        ''' therefore can't be added to that event as a handler.
        ''' </summary>
        Private wsdlGetCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A lambda assigned here, such as Sub(s) Handle(s), captures the locals it uses, and they
        ''' stay alive as long as the delegate stays in this field.
        ''' </summary>
        Private wsdlGetLeaveReasonsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' One of three leave-application fields, together with the Deleted and V2 variants just
        ''' below. Each variant name maps to exactly one field.
        ''' </summary>
        Private wsdlGetLeaveApplicationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Deleted sits in the middle of this name, so a search for GetLeaveApplications alone
        ''' won't find this field.
        ''' </summary>
        Private wsdlGetDeletedLeaveApplicationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with wsdlGetLeaveApplicationsV2Completed. The V2 suffix comes before
        ''' OperationCompleted here and before Completed on the event.
        ''' </summary>
        Private wsdlGetLeaveApplicationsV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A search for GetSchedules matches this field plus the ForAllUnits, V2 and V3 fields
        ''' nearby, so check the full name before editing.
        ''' </summary>
        Private wsdlGetSchedulesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from the plain wsdlGetSchedulesOperationCompleted. A callback stored there is
        ''' not shared with this ForAllUnits field.
        ''' </summary>
        Private wsdlGetSchedulesForAllUnitsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' As with the deleted leave applications field, Deleted comes right after Get. That keeps
        ''' this name apart from the V2 and V3 schedule fields that follow.
        ''' </summary>
        Private wsdlGetDeletedSchedulesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The V2 and V3 schedule variants and the original wsdlGetSchedulesOperationCompleted are
        ''' three independent fields. Changing any one of them has no effect on the other two.
        ''' </summary>
        Private wsdlGetSchedulesV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The paired event wsdlGetSchedulesV3Completed uses
        ''' wsdlGetSchedulesV3CompletedEventHandler, a distinct named type from the V2 one. A
        ''' handler instance of one type can't be attached to the other event directly.
        ''' </summary>
        Private wsdlGetSchedulesV3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A delegate whose target is a form or control keeps that object alive after it closes. It
        ''' stays alive until this field is cleared or the FlexForce instance becomes unreachable.
        ''' </summary>
        Private wsdlGetScheduleTasksOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unrelated to the UpdateShiftTypes and UpdateShifts fields further down despite the
        ''' shared Shift wording. Each operation name owns one field.
        ''' </summary>
        Private wsdlGetShiftCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its V2 counterpart, wsdlGetAgreementsV2OperationCompleted, is declared after the roles
        ''' and template fields rather than beside it. The two remain independent.
        ''' </summary>
        Private wsdlGetAgreementsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FlexForce carries DebuggerStepThroughAttribute, so a debugger steps over its code. When
        ''' tracing this callback, put breakpoints in the method the delegate targets.
        ''' </summary>
        Private wsdlGetOvertimeMethodsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from both wsdlGetEmployeesOperationCompleted and
        ''' wsdlGetEmployeesV2OperationCompleted below. As in the other deleted fields, Deleted sits
        ''' right after Get.
        ''' </summary>
        Private wsdlGetDeletedEmployeesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The class lists reverseInfo among its SoapInclude types. That attribute shapes SOAP
        ''' serialization of types and plays no part in what this field holds.
        ''' </summary>
        Private wsdlReverseTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Declared before the unversioned GetEmployees field, the reverse of most V2 pairs here.
        ''' Declaration order does not link or rank them.
        ''' </summary>
        Private wsdlGetEmployeesV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reassigning this field while the old delegate is still running elsewhere doesn't stop
        ''' that call. The old delegate finishes, and only later reads see the new one.
        ''' </summary>
        Private wsdlGetEmployeesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from wsdlUpdateEmployeeSkillsOperationCompleted near the end, so the read and
        ''' update callbacks for employee skills never share a field.
        ''' </summary>
        Private wsdlGetEmployeeSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shares only its name stem with the event wsdlGetEmployeeGroupsCompleted. The two use no
        ''' common storage.
        ''' </summary>
        Private wsdlGetEmployeeGroupsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Counterpart of the UpdateDistricts field declared earlier. Renaming either one leaves
        ''' the other untouched, but each rename must reach every use of that name.
        ''' </summary>
        Private wsdlGetDistrictsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distinct from wsdlGetNeoRolesOperationCompleted further down. The extra Neo makes them
        ''' different fields despite the shared Roles ending.
        ''' </summary>
        Private wsdlGetRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A search for GetAgreementTemplates matches this field plus GetAgreementTemplatesV2 and
        ''' GetAgreementTemplatesSalaryTypes, which are declared after the bank holiday fields.
        ''' </summary>
        Private wsdlGetAgreementTemplatesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A method Sub M(state As Object) converts to SendOrPostCallback through AddressOf M.
        ''' Visual Basic relaxed delegate conversion also accepts a Sub with no parameters.
        ''' </summary>
        Private wsdlGetAgreementsV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Opens a Delete, Update, Get trio for salary compensations. Each holds its own delegate,
        ''' so setting one leaves the other two as they were.
        ''' </summary>
        Private wsdlDeleteSalaryCompensationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Middle of the salary compensation trio; its paired event is
        ''' wsdlUpdateSalaryCompensationsCompleted.
        ''' </summary>
        Private wsdlUpdateSalaryCompensationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the salary compensation trio. The eligibility rule fields that follow run in
        ''' Get, Update, Delete order, the reverse of this trio.
        ''' </summary>
        Private wsdlGetSalaryCompensationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Opens the eligibility rule trio. The Update and Delete fields after it are independent,
        ''' so wiring only this one leaves those two unset.
        ''' </summary>
        Private wsdlGetEligibilityRulesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigning a delegate here has no effect on whether the paired event
        ''' wsdlUpdateEligibilityRulesCompleted has handlers.
        ''' </summary>
        Private wsdlUpdateEligibilityRulesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every field here, this is typed SendOrPostCallback, so the stored callback receives
        ''' only one Object state and no typed result.
        ''' </summary>
        Private wsdlDeleteEligibilityRulesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shares its stem with the lowercase wsdlgetStandardBankHolidaysOperationCompleted below.
        ''' The words Update and get tell them apart, since case alone would not.
        ''' </summary>
        Private wsdlUpdateStandardBankHolidaysOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Visual Basic identifiers are case-insensitive, so this field already occupies the name
        ''' wsdlGetStandardBankHolidaysOperationCompleted. Declaring a second field that differs
        ''' only in the case of the g would be a duplicate-declaration error. Keep the lowercase
        ''' spelling here and wherever this name is referenced.
        ''' </summary>
        Private wsdlgetStandardBankHolidaysOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from the unversioned agreement templates field declared earlier. The V2 suffix
        ''' is part of the identifier.
        ''' </summary>
        Private wsdlGetAgreementTemplatesV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name extends GetAgreementTemplates with SalaryTypes, so a plain text replacement
        ''' aimed at GetAgreementTemplates would also alter this field.
        ''' </summary>
        Private wsdlGetAgreementTemplatesSalaryTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Post does not wait for the callback to run. An exception thrown by this callback under
        ''' SynchronizationContext.Post therefore appears where the callback runs, not in the code
        ''' that posted it.
        ''' </summary>
        Private wsdlProcessLeavesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Absence is singular in this name, unlike most update fields. Match the exact spelling,
        ''' because UpdateAbsences is not a declared name.
        ''' </summary>
        Private wsdlUpdateAbsenceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Read counterpart of wsdlUpdateEmployeePortraitsOperationCompleted a few fields down. The
        ''' read uses singular Portrait and the update uses plural Portraits.
        ''' </summary>
        Private wsdlGetEmployeePortraitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AgreementInfoByDate also appears among the class's SoapInclude types. That serializer
        ''' mapping is separate from this callback and its event,
        ''' wsdlGetAgreementInfoByDateCompleted.
        ''' </summary>
        Private wsdlGetAgreementInfoByDateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Independent of wsdlGetEmployeesOperationCompleted, so a callback set for reading
        ''' employees does not run through this update field.
        ''' </summary>
        Private wsdlUpdateEmployeesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uses plural Portraits, as noted at the read field. A singular spelling would not match
        ''' this declaration.
        ''' </summary>
        Private wsdlUpdateEmployeePortraitsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because Visual Basic ignores case, writing RolledOut still names this same field.
        ''' Case-sensitive text searches only find the declared spelling with a lowercase o.
        ''' </summary>
        Private wsdlGetBaseScheduleRolledoutHoursOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from wsdlUpdateShiftsOperationCompleted further down. ShiftTypes and Shifts are
        ''' different names, each with its own callback.
        ''' </summary>
        Private wsdlUpdateShiftTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A Shared method can serve as the target here. The delegate then holds no object
        ''' reference and keeps no instance alive.
        ''' </summary>
        Private wsdlUpdateManualSalariesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Opens three punch fields: GetTimePunches, UpdateTimePunches and the short Punch. Each
        ''' names a separate delegate.
        ''' </summary>
        Private wsdlGetTimePunchesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A search for TimePunches finds this field and the read field above, but not
        ''' wsdlPunchOperationCompleted.
        ''' </summary>
        Private wsdlUpdateTimePunchesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A search for Punch also hits the two TimePunches fields, so confirm the full name
        ''' wsdlPunchOperationCompleted before editing.
        ''' </summary>
        Private wsdlPunchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Not tied to the UpdateAbsence field above despite the shared word Absence; the two are
        ''' unrelated fields.
        ''' </summary>
        Private wsdlGetActiveAndAbsenceHoursOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Declared before the unversioned UpdateAgreements field, in the same V2-first order used
        ''' for employees.
        ''' </summary>
        Private wsdlUpdateAgreementsV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get or Update combined with Agreements or AgreementsV2 gives four fields, each with one
        ''' delegate. This one is independent of the other three.
        ''' </summary>
        Private wsdlUpdateAgreementsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update comes before Get for text items, the reverse of most pairs here. Match pairs by
        ''' name, not by position.
        ''' </summary>
        Private wsdlUpdateTextItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' An anonymous Sub assigned here captures variables, not their values. Values read inside
        ''' it reflect the variables at invoke time, not at assignment.
        ''' </summary>
        Private wsdlGetTextItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Differs from wsdlGetRolesOperationCompleted by the Neo in its name; the two are separate
        ''' fields.
        ''' </summary>
        Private wsdlGetNeoRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shares only the word Groups with wsdlGetEmployeeGroupsOperationCompleted; nothing links
        ''' the two fields.
        ''' </summary>
        Private wsdlGetNeoGroupsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with wsdlUpdateShiftsCompleted. Compare it with the ShiftTypes field earlier,
        ''' whose name starts the same way.
        ''' </summary>
        Private wsdlUpdateShiftsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The only operation here that starts with Send. Its event is wsdlSendQmailCompleted, and
        ''' Visual Basic would also accept other casings of either name.
        ''' </summary>
        Private wsdlSendQmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A multicast delegate stored here runs its targets in the order they were combined, and
        ''' Invoke stops at the first one that throws.
        ''' </summary>
        Private wsdlUpdateEmployeeAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A callback in this field receives only an Object state, so any error data it handles has
        ''' to travel inside that object.
        ''' </summary>
        Private wsdlGetErrorMessagesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Skill appears in four field names here: GetEmployeeSkills, GetSkillCategories,
        ''' UpdateSkills and UpdateEmployeeSkills. Each holds its own delegate.
        ''' </summary>
        Private wsdlGetSkillCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distinct from the UpdateEmployeeSkills field that follows; the word Employee is what
        ''' separates the two names.
        ''' </summary>
        Private wsdlUpdateSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update counterpart of wsdlGetEmployeeSkillsOperationCompleted declared much earlier;
        ''' paired with the event wsdlUpdateEmployeeSkillsCompleted.
        ''' </summary>
        Private wsdlUpdateEmployeeSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uses the plural MoveEmployees, matching its event wsdlMoveEmployeesCompleted.
        ''' MoveEmployee without the s does not name this field.
        ''' </summary>
        Private wsdlMoveEmployeesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Deny and Approve have separate fields, so wiring only the Approve one leaves this one as
        ''' it was. The two responses never share a callback.
        ''' </summary>
        Private wsdlScheduleRequestDenyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Note the word order, ScheduleRequest then Approve, which differs from names that begin
        ''' with Get or Update. Its event is wsdlScheduleRequestApproveCompleted.
        ''' </summary>
        Private wsdlScheduleRequestApproveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' First of four time tracker fields. The Update field comes before GetTimeTrackerList and
        ''' the two balance fields.
        ''' </summary>
        Private wsdlUpdateTimeTrackersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uses singular TimeTracker followed by List, unlike TimeTrackers in the other three
        ''' names, so a search for TimeTrackers skips this field.
        ''' </summary>
        Private wsdlGetTimeTrackerListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A search for TimeTrackersBalance hits this field and the FirstToExpire field below; the
        ''' two hold separate delegates.
        ''' </summary>
        Private wsdlGetTimeTrackersBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' An Action(Of Object) can't be stored here as is, because the field type is
        ''' SendOrPostCallback. Adapt it with AddressOf on the action's Invoke method.
        ''' </summary>
        Private wsdlGetFirstToExpireTimeTrackersBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last SendOrPostCallback field. Each callback field sits beside a public
        ''' event whose name shares the same wsdl prefix and operation name, ending in Completed
        ''' instead of OperationCompleted. Keep that naming intact when adding or renaming an
        ''' operation, so the field and its event can still be matched by name.
        ''' </summary>
        Private wsdlFindEmployeesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' As a Boolean field with no initializer, this starts as False in every new FlexForce
        ''' instance. It stays False until code inside this class assigns it. Being an instance
        ''' field, it is never shared between two FlexForce objects.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event wsdlGetRestaurantsAPIKeyCompleted As wsdlGetRestaurantsAPIKeyCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetRestaurantsCompleted As wsdlGetRestaurantsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetRestaurantCompleted As wsdlGetRestaurantCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateUnitCompleted As wsdlUpdateUnitCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlCreateUnitCompleted As wsdlCreateUnitCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetUnitsAPIKeyCompleted As wsdlGetUnitsAPIKeyCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetUnitsAPIKeyV2Completed As wsdlGetUnitsAPIKeyV2CompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetUnitsCompleted As wsdlGetUnitsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetUnitCompleted As wsdlGetUnitCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetCustomersCompleted As wsdlGetCustomersCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetResultTransferToPayrollCompleted As wsdlGetResultTransferToPayrollCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlInitiateTransferToPayrollCompleted As wsdlInitiateTransferToPayrollCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetPayrollCompleted As wsdlGetPayrollCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetSalaryPeriodLockStatusCompleted As wsdlGetSalaryPeriodLockStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetPayrollV2Completed As wsdlGetPayrollV2CompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetPayrollRawCompleted As wsdlGetPayrollRawCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateSectionsCompleted As wsdlUpdateSectionsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetSectionsCompleted As wsdlGetSectionsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateDistrictsCompleted As wsdlUpdateDistrictsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetCategoriesCompleted As wsdlGetCategoriesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetLeaveReasonsCompleted As wsdlGetLeaveReasonsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetLeaveApplicationsCompleted As wsdlGetLeaveApplicationsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetDeletedLeaveApplicationsCompleted As wsdlGetDeletedLeaveApplicationsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetLeaveApplicationsV2Completed As wsdlGetLeaveApplicationsV2CompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetSchedulesCompleted As wsdlGetSchedulesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetSchedulesForAllUnitsCompleted As wsdlGetSchedulesForAllUnitsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetDeletedSchedulesCompleted As wsdlGetDeletedSchedulesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetSchedulesV2Completed As wsdlGetSchedulesV2CompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetSchedulesV3Completed As wsdlGetSchedulesV3CompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetScheduleTasksCompleted As wsdlGetScheduleTasksCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetShiftCategoriesCompleted As wsdlGetShiftCategoriesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetAgreementsCompleted As wsdlGetAgreementsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetOvertimeMethodsCompleted As wsdlGetOvertimeMethodsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetDeletedEmployeesCompleted As wsdlGetDeletedEmployeesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlReverseTransactionsCompleted As wsdlReverseTransactionsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetEmployeesV2Completed As wsdlGetEmployeesV2CompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetEmployeesCompleted As wsdlGetEmployeesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetEmployeeSkillsCompleted As wsdlGetEmployeeSkillsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetEmployeeGroupsCompleted As wsdlGetEmployeeGroupsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetDistrictsCompleted As wsdlGetDistrictsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetRolesCompleted As wsdlGetRolesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetAgreementTemplatesCompleted As wsdlGetAgreementTemplatesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetAgreementsV2Completed As wsdlGetAgreementsV2CompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlDeleteSalaryCompensationsCompleted As wsdlDeleteSalaryCompensationsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateSalaryCompensationsCompleted As wsdlUpdateSalaryCompensationsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetSalaryCompensationsCompleted As wsdlGetSalaryCompensationsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetEligibilityRulesCompleted As wsdlGetEligibilityRulesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateEligibilityRulesCompleted As wsdlUpdateEligibilityRulesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlDeleteEligibilityRulesCompleted As wsdlDeleteEligibilityRulesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateStandardBankHolidaysCompleted As wsdlUpdateStandardBankHolidaysCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlgetStandardBankHolidaysCompleted As wsdlgetStandardBankHolidaysCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetAgreementTemplatesV2Completed As wsdlGetAgreementTemplatesV2CompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetAgreementTemplatesSalaryTypesCompleted As wsdlGetAgreementTemplatesSalaryTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlProcessLeavesCompleted As wsdlProcessLeavesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateAbsenceCompleted As wsdlUpdateAbsenceCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetEmployeePortraitCompleted As wsdlGetEmployeePortraitCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetAgreementInfoByDateCompleted As wsdlGetAgreementInfoByDateCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateEmployeesCompleted As wsdlUpdateEmployeesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateEmployeePortraitsCompleted As wsdlUpdateEmployeePortraitsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetBaseScheduleRolledoutHoursCompleted As wsdlGetBaseScheduleRolledoutHoursCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateShiftTypesCompleted As wsdlUpdateShiftTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateManualSalariesCompleted As wsdlUpdateManualSalariesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetTimePunchesCompleted As wsdlGetTimePunchesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateTimePunchesCompleted As wsdlUpdateTimePunchesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlPunchCompleted As wsdlPunchCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetActiveAndAbsenceHoursCompleted As wsdlGetActiveAndAbsenceHoursCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateAgreementsV2Completed As wsdlUpdateAgreementsV2CompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateAgreementsCompleted As wsdlUpdateAgreementsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateTextItemsCompleted As wsdlUpdateTextItemsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetTextItemsCompleted As wsdlGetTextItemsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetNeoRolesCompleted As wsdlGetNeoRolesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetNeoGroupsCompleted As wsdlGetNeoGroupsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateShiftsCompleted As wsdlUpdateShiftsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlSendQmailCompleted As wsdlSendQmailCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateEmployeeAttachmentsCompleted As wsdlUpdateEmployeeAttachmentsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetErrorMessagesCompleted As wsdlGetErrorMessagesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetSkillCategoriesCompleted As wsdlGetSkillCategoriesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateSkillsCompleted As wsdlUpdateSkillsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateEmployeeSkillsCompleted As wsdlUpdateEmployeeSkillsCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlMoveEmployeesCompleted As wsdlMoveEmployeesCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlScheduleRequestDenyCompleted As wsdlScheduleRequestDenyCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlScheduleRequestApproveCompleted As wsdlScheduleRequestApproveCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlUpdateTimeTrackersCompleted As wsdlUpdateTimeTrackersCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetTimeTrackerListCompleted As wsdlGetTimeTrackerListCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetTimeTrackersBalanceCompleted As wsdlGetTimeTrackersBalanceCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlGetFirstToExpireTimeTrackersBalanceCompleted As wsdlGetFirstToExpireTimeTrackersBalanceCompletedEventHandler
        
        '''<remarks/>
        Public Event wsdlFindEmployeesCompleted As wsdlFindEmployeesCompletedEventHandler
        
    End Class
    
End Namespace

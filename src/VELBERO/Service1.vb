' Declares one public completion event per operation of a SOAP web service client proxy, following
' the event-based pattern that SoapHttpClientProtocol proxies use for asynchronous calls. Each
' event has its own handler delegate type. Service1 is partial, and Visual Basic lets only the
' declaring class raise an event, so any RaiseEvent for these must be in some part of Service1.
' Option Strict Off allows late binding and implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On

Namespace VELBERO

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' A handler must match its event's own delegate type. Handlers attached through AddHandler
        ''' or WithEvents run on each raise until they are removed.
        ''' </summary>
        Public Event GetTerminalsCompleted As GetTerminalsCompletedEventHandler

        Public Event AddPinMapCompleted As AddPinMapCompletedEventHandler

        Public Event GetSoccerResultsCompleted As GetSoccerResultsCompletedEventHandler

        Public Event DORLERIAAccountSummaryCompleted As DORLERIAAccountSummaryCompletedEventHandler

        Public Event UpdateAccountROSCompleted As UpdateAccountROSCompletedEventHandler

        Public Event UpdateVenueCompleted As UpdateVenueCompletedEventHandler

        Public Event UpdateTransactionCompleted As UpdateTransactionCompletedEventHandler

        Public Event GetRaceResultEXZCompleted As GetRaceResultEXZCompletedEventHandler

        Public Event GetToteCompleted As GetToteCompletedEventHandler

        Public Event GetTrackCompleted As GetTrackCompletedEventHandler

        Public Event SetWinTaxFactorCompleted As SetWinTaxFactorCompletedEventHandler

        Public Event SetSaleTaxFactorCompleted As SetSaleTaxFactorCompletedEventHandler

        Public Event SetTerminalFlagCompleted As SetTerminalFlagCompletedEventHandler

        ''' <summary>
        ''' Keep the casing of names such as setJobBalanceCompleted and lstBetStatusCompleted.
        ''' Visual Basic ignores case, so two events whose names differ only by case would clash.
        ''' </summary>
        Public Event setJobBalanceCompleted As setJobBalanceCompletedEventHandler

        Public Event SetGRPpasswordCompleted As SetGRPpasswordCompletedEventHandler

        Public Event SendMessageCompleted As SendMessageCompletedEventHandler

        Public Event ResetProgramCompleted As ResetProgramCompletedEventHandler

        Public Event ResetCommunityCompleted As ResetCommunityCompletedEventHandler

        Public Event SetupGWSCompleted As SetupGWSCompletedEventHandler

        Public Event GETInedaCompleted As GETInedaCompletedEventHandler

        Public Event GetPoolsReportCompleted As GetPoolsReportCompletedEventHandler

        Public Event ResetTermialKeepAliveCompleted As ResetTermialKeepAliveCompletedEventHandler

        Public Event GetBetsPaidReportCompleted As GetBetsPaidReportCompletedEventHandler

        Public Event SetUKPotsRateCompleted As SetUKPotsRateCompletedEventHandler

        Public Event SetORGpasswordCompleted As SetORGpasswordCompletedEventHandler

        Public Event SetExtSymbolCompleted As SetExtSymbolCompletedEventHandler

        Public Event SetExcSymbolCompleted As SetExcSymbolCompletedEventHandler

        Public Event SetLocalRateCompleted As SetLocalRateCompletedEventHandler

        Public Event SetBaseRateCompleted As SetBaseRateCompletedEventHandler

        Public Event SetPotsRateCompleted As SetPotsRateCompletedEventHandler

        Public Event SetIEPotsRateCompleted As SetIEPotsRateCompletedEventHandler

        Public Event SetSEPotsRateCompleted As SetSEPotsRateCompletedEventHandler

        Public Event SetOrgRateCompleted As SetOrgRateCompletedEventHandler

        Public Event SetTaxRateCompleted As SetTaxRateCompletedEventHandler

        Public Event SetSyncFileCompleted As SetSyncFileCompletedEventHandler

        Public Event DeleteVenueCompleted As DeleteVenueCompletedEventHandler

        Public Event DeleteGroupCompleted As DeleteGroupCompletedEventHandler

        Public Event NewTerminalCompleted As NewTerminalCompletedEventHandler

        Public Event AddGroupCompleted As AddGroupCompletedEventHandler

        Public Event PlaceBetCompleted As PlaceBetCompletedEventHandler

        Public Event lstBetStatusCompleted As lstBetStatusCompletedEventHandler

        ''' <summary>
        ''' Renaming or removing any of these events breaks code that handles it through Handles
        ''' clauses or AddHandler.
        ''' </summary>
        Public Event GetBetStatusCompleted As GetBetStatusCompletedEventHandler

    End Class

End Namespace

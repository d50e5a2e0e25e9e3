' Runs a fixed series of data-gathering steps, each of which calls one clicky method and then
' raises its own completion event so listeners can react as each piece finishes. getAllData chains
' most of the steps in one order and checks the shared Form1.stopAllFlag before each step. On a
' stop or a failure it abandons the remaining steps, records any real error text in errorMessage,
' and always finishes by raising ThreadGetAllDataComplete. Each step method can also be called on
' its own. CheckForInternetConnection is a separate probe that reports whether a fixed web address
' can be opened.
Imports System.Net
Public Class functions

    ''' <summary>
    ''' Raised exactly once at the end of every getAllData run, whether it finished, was stopped or
    ''' hit an error, so handlers must check errorMessage and the stop flag to tell which happened.
    ''' </summary>
    Public Event ThreadGetAllDataComplete()

    Public Event ThreadBasicDataComplete()

    ''' <summary>
    ''' Raised only by getAccData, which getAllData never calls, so a full run does not produce this
    ''' event.
    ''' </summary>
    Public Event ThreadAccDataComplete()

    ''' <summary>
    ''' Each step event fires right after its own clicky call returns. It fires only when that call
    ''' did not throw, so a missing event means the step failed or was never reached.
    ''' </summary>
    Public Event ThreadVisitorListComplete()

    Public Event ThreadActionListComplete()

    Public Event ThreadTrafficSourceListComplete()

    Public Event ThreadEngagementActionsListComplete()

    Public Event ThreadEngagementTimesListComplete()

    Public Event ThreadPagesListComplete()

    Public Event ThreadEntranceListComplete()

    Public Event ThreadExitPagesListComplete()

    Public Event ThreadDownloadsListComplete()

    Public Event ThreadEventsListComplete()

    Public Event ThreadVideoListComplete()

    Public Event ThreadReferrersListComplete()

    Public Event ThreadReferingDomainsListComplete()

    Public Event ThreadOutbondLinksListComplete()

    Public Event ThreadSearchesListComplete()

    Public Event ThreadKeywordsListComplete()

    Public Event ThreadSearchesEngineListComplete()

    Public Event ThreadGoalsListComplete()

    Public Event ThreadSplitTestsListComplete()

    Public Event ThreadCampaignsListComplete()

    Public Event ThreadTweetsListComplete()

    Public Event ThreadCountriesListComplete()

    Public Event ThreadRegionsListComplete()

    Public Event ThreadCitiesListComplete()

    Public Event ThreadLanguagesListComplete()

    Public Event ThreadOrganizationsListComplete()

    Public Event ThreadHostnamesListComplete()

    Public Event ThreadWebBrowsersListComplete()

    Public Event ThreadOperatingSystemsListComplete()

    Public Event ThreadHardwareListComplete()

    Public Event ThreadScreenResolutionsListComplete()

    ''' <summary>
    ''' Set only in getAllData's Catch, and only when no stop was requested. Nothing in this class
    ''' clears it, so text from an earlier failed run stays until the caller resets it.
    ''' </summary>
    Public errorMessage As String = ""

    ''' <summary>
    ''' Exceptions double as an early exit here: a stop request throws an empty-message exception
    ''' that jumps straight to the Catch and skips every later step.
    ''' </summary>
    Public Sub getAllData()
        Try
            ' Checked before the first step too, so a stop requested before the run begins skips
            ' all the work but still raises the completion event.
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            ' Steps run in this order, not in the order the events are declared. For example,
            ' tweets come right after outbound links and cities come before regions, so listeners
            ' must not rely on declaration order.
            getBasicData()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getVisitorList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getActionList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getTrafficSourceList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getEngagementActionsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getEngagementTimesList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getReferrersList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getReferingDomainsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getOutbondLinksList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getTweetsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getSearchesList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getKeywordsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getSearchesEngineList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getPagesList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getEntranceList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getExitPagesList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getDownloadsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getEventsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getVideoList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getGoalsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getSplitTestsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getCampaignsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getCountriesList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getCitiesList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getRegionsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getLanguagesList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getOrganizationsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getHostnamesList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getWebBrowsersList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getOperatingSystemsList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            getHardwareList()
            If Form1.stopAllFlag Then
                Throw New System.Exception("")
            End If
            ' No stop check follows the last step, because nothing is left to skip.
            getScreenResolutionsList()
        Catch ex As System.Exception
            ' A stop exception arrives with the flag set, so its empty message never overwrites
            ' errorMessage. A real error that happens after a stop was requested is discarded as
            ' well.
            If Not Form1.stopAllFlag Then errorMessage = ex.Message
        End Try

        ' Placed after End Try so it runs in every outcome. RaiseEvent calls handlers
        ' synchronously on the same thread that ran getAllData.
        RaiseEvent ThreadGetAllDataComplete()
    End Sub

    ''' <summary>
    ''' Not part of the getAllData sequence and must be called separately. Its clicky method is
    ''' named getAccData, unlike the gen-prefixed calls used by the other steps.
    ''' </summary>
    Public Sub getAccData()
        ' If this throws, the event below is skipped and the exception goes to the caller. No Try
        ' guards the single-step methods.
        clicky.getAccData()
        RaiseEvent ThreadAccDataComplete()
    End Sub

    ''' <summary>
    ''' Every step method below follows this same two-line pattern. When called from getAllData, an
    ''' exception from the clicky call is caught there. When called directly, it reaches the caller
    ''' unhandled.
    ''' </summary>
    Public Sub getBasicData()
        clicky.genBasicData()
        RaiseEvent ThreadBasicDataComplete()
    End Sub

    Public Sub getVisitorList()
        clicky.genVisitorList()
        RaiseEvent ThreadVisitorListComplete()
    End Sub

    Public Sub getActionList()
        clicky.genActionList()
        RaiseEvent ThreadActionListComplete()
    End Sub

    Public Sub getTrafficSourceList()
        clicky.genTrafficSourceList()
        RaiseEvent ThreadTrafficSourceListComplete()
    End Sub

    Public Sub getEngagementActionsList()
        clicky.genEngagementActionsList()
        RaiseEvent ThreadEngagementActionsListComplete()
    End Sub

    Public Sub getEngagementTimesList()
        clicky.genEngagementTimesList()
        RaiseEvent ThreadEngagementTimesListComplete()
    End Sub

    Public Sub getPagesList()
        clicky.genPagesList()
        RaiseEvent ThreadPagesListComplete()
    End Sub

    Public Sub getEntranceList()
        clicky.genEntranceList()
        RaiseEvent ThreadEntranceListComplete()
    End Sub

    Public Sub getExitPagesList()
        clicky.genExitPagesList()
        RaiseEvent ThreadExitPagesListComplete()
    End Sub

    Public Sub getDownloadsList()
        clicky.genDownloadsList()
        RaiseEvent ThreadDownloadsListComplete()
    End Sub

    Public Sub getEventsList()
        clicky.genEventsList()
        RaiseEvent ThreadEventsListComplete()
    End Sub

    Public Sub getVideoList()
        clicky.genVideoList()
        RaiseEvent ThreadVideoListComplete()
    End Sub

    Public Sub getReferrersList()
        clicky.genReferrersList()
        RaiseEvent ThreadReferrersListComplete()
    End Sub

    Public Sub getReferingDomainsList()
        clicky.genReferingDomainsList()
        RaiseEvent ThreadReferingDomainsListComplete()
    End Sub

    Public Sub getOutbondLinksList()
        clicky.genOutbondLinksList()
        RaiseEvent ThreadOutbondLinksListComplete()
    End Sub

    Public Sub getSearchesList()
        clicky.genSearchesList()
        RaiseEvent ThreadSearchesListComplete()
    End Sub

    Public Sub getKeywordsList()
        clicky.genKeywordsList()
        RaiseEvent ThreadKeywordsListComplete()
    End Sub

    Public Sub getSearchesEngineList()
        clicky.genSearchesEngineList()
        RaiseEvent ThreadSearchesEngineListComplete()
    End Sub

    Public Sub getGoalsList()
        clicky.genGoalsList()
        RaiseEvent ThreadGoalsListComplete()
    End Sub

    Public Sub getSplitTestsList()
        clicky.genSplitTestsList()
        RaiseEvent ThreadSplitTestsListComplete()
    End Sub

    Public Sub getCampaignsList()
        clicky.genCampaignsList()
        RaiseEvent ThreadCampaignsListComplete()
    End Sub

    Public Sub getTweetsList()
        clicky.genTweetsList()
        RaiseEvent ThreadTweetsListComplete()
    End Sub

    Public Sub getCountriesList()
        clicky.genCountriesList()
        RaiseEvent ThreadCountriesListComplete()
    End Sub

    Public Sub getRegionsList()
        clicky.genRegionsList()
        RaiseEvent ThreadRegionsListComplete()
    End Sub

    Public Sub getCitiesList()
        clicky.genCitiesList()
        RaiseEvent ThreadCitiesListComplete()
    End Sub

    Public Sub getLanguagesList()
        clicky.genLanguagesList()
        RaiseEvent ThreadLanguagesListComplete()
    End Sub

    Public Sub getOrganizationsList()
        clicky.genOrganizationsList()
        RaiseEvent ThreadOrganizationsListComplete()
    End Sub

    Public Sub getHostnamesList()
        clicky.genHostnamesList()
        RaiseEvent ThreadHostnamesListComplete()
    End Sub

    Public Sub getWebBrowsersList()
        clicky.genWebBrowsersList()
        RaiseEvent ThreadWebBrowsersListComplete()
    End Sub

    Public Sub getOperatingSystemsList()
        clicky.genOperatingSystemsList()
        RaiseEvent ThreadOperatingSystemsListComplete()
    End Sub

    Public Sub getHardwareList()
        clicky.genHardwareList()
        RaiseEvent ThreadHardwareListComplete()
    End Sub

    Public Sub getScreenResolutionsList()
        clicky.genScreenResolutionsList()
        RaiseEvent ThreadScreenResolutionsListComplete()
    End Sub

    ''' <summary>
    ''' Returns True only if a read stream to the fixed address opens. No content is read, so any
    ''' successful response counts.
    ''' </summary>
    Public Function CheckForInternetConnection() As Boolean
        Try
            ' The Using blocks dispose the stream and client even though Return leaves from inside
            ' them.
            Using client = New System.Net.WebClient()
                Using stream = client.OpenRead("http://www.microsoft.com")
                    Return True
                End Using
            End Using
        Catch
            ' The bare Catch turns every failure into False, including name lookup, refused
            ' connection, timeout or an HTTP error status, so callers cannot tell the causes
            ' apart.
            Return False
        End Try
    End Function

End Class

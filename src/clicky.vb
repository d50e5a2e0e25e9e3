''' <summary>
''' Fetches XML reports from URLs and copies them into shared fields that any form can read.
''' getAccData must run first: it fills three parallel lists of site id, nickname and key. Each
''' report method then builds its URL from the site chosen by selSite, the fragment chosen by
''' seltime, and miscInfo. It streams the response with XmlTextReader and rebuilds one shared
''' BindingList, except genBasicData, which sets summary strings instead. Every URL piece and
''' element name comes from Decode at run time.
''' </summary>
Public Class clicky

''' <summary>
''' uname and pass are concatenated into the account URL by getAccData, in that order.
''' </summary>
Public Shared uname As String = Decode("")
Public Shared pass As String = Decode("")
''' <summary>
''' miscInfo is appended as the last piece of every URL built in this class, so changing it alters
''' all requests at once.
''' </summary>
Public Shared miscInfo As String = Decode("")

''' <summary>
''' site_id, nickname and sitekey are kept parallel: getAccData adds one entry to each per element,
''' so index i in all three describes the same site.
''' </summary>
Public Shared site_id As New List(Of String)
Public Shared nickname As New List(Of String)
Public Shared sitekey As New List(Of String)

''' <summary>
''' Shared index into site_id and sitekey for every report method. It must be below site_id.Count,
''' or building the URL throws before that method's Try block is entered.
''' </summary>
Public Shared selSite As Int16 = 0

''' <summary>
''' Holds thirteen decoded query fragments. seltime selects one, so valid seltime values are 0 to
''' 12, and the fragment is placed between the site part of a report URL and miscInfo.
''' </summary>
Public Shared timeSpan As Array = {Decode("qūɧͣѸ"), Decode(""), Decode(""), Decode(""), Decode(""), Decode(""), Decode(""), Decode(""), Decode(""), Decode(""), Decode(""), Decode(""), Decode("")}
Public Shared seltime As Int16 = 0


''' <summary>
''' These seven summary strings are written only by genBasicData. They hold raw element text, with
''' no numeric conversion, and keep their old value until a read reaches them.
''' </summary>
Public Shared visitors_online As String = Decode("")
Public Shared visitors As String = Decode("")
Public Shared actions As String = Decode("")
Public Shared actions_average As String = Decode("")
Public Shared time_total_pretty As String = Decode("")
Public Shared time_average_pretty As String = Decode("")
Public Shared bounce_rate As String = Decode("")

''' <summary>
''' There is one BindingList per report, each rebuilt by its own method. BindingList raises change
''' notifications on Clear and Add, so a grid bound to one of these shared lists empties and refills
''' in place.
''' </summary>
Public Shared gridVisitorList As New System.ComponentModel.BindingList(Of visitor)
Public Shared gridActionList As New System.ComponentModel.BindingList(Of action)
Public Shared gridTrafficSourceList As New System.ComponentModel.BindingList(Of trafficSource)
Public Shared gridEngagementActionsList As New System.ComponentModel.BindingList(Of engagementActions)
Public Shared gridEngagementTimesList As New System.ComponentModel.BindingList(Of engagementTimes)
Public Shared gridPagesList As New System.ComponentModel.BindingList(Of pages)
Public Shared gridEntranceList As New System.ComponentModel.BindingList(Of entrance)
Public Shared gridExitPagesList As New System.ComponentModel.BindingList(Of exitPages)
Public Shared gridDownloadsList As New System.ComponentModel.BindingList(Of downloads)
Public Shared gridEventsList As New System.ComponentModel.BindingList(Of events)
Public Shared gridVideoList As New System.ComponentModel.BindingList(Of video)
Public Shared gridReferrersList As New System.ComponentModel.BindingList(Of referrers)
Public Shared gridReferingDomainsList As New System.ComponentModel.BindingList(Of referingDomains)
Public Shared gridOutbondLinksList As New System.ComponentModel.BindingList(Of outbondLinks)
Public Shared gridSearchesList As New System.ComponentModel.BindingList(Of searches)
Public Shared gridKeywordsList As New System.ComponentModel.BindingList(Of keywords)
Public Shared gridSearchesEngineList As New System.ComponentModel.BindingList(Of searchesEngine)
Public Shared gridGoalsList As New System.ComponentModel.BindingList(Of goals)
Public Shared gridSplitTestsList As New System.ComponentModel.BindingList(Of splitTests)
Public Shared gridCampaignsList As New System.ComponentModel.BindingList(Of campaigns)
Public Shared gridTweetsList As New System.ComponentModel.BindingList(Of tweets)
Public Shared gridCountriesList As New System.ComponentModel.BindingList(Of countries)
Public Shared gridRegionsList As New System.ComponentModel.BindingList(Of regions)
Public Shared gridCitiesList As New System.ComponentModel.BindingList(Of cities)
Public Shared gridLanguagesList As New System.ComponentModel.BindingList(Of languages)
Public Shared gridOrganizationsList As New System.ComponentModel.BindingList(Of organizations)
Public Shared gridHostnamesList As New System.ComponentModel.BindingList(Of hostnames)
Public Shared gridWebBrowsersList As New System.ComponentModel.BindingList(Of webBrowsers)
Public Shared gridOperatingSystemsList As New System.ComponentModel.BindingList(Of operatingSystems)
Public Shared gridHardwareList As New System.ComponentModel.BindingList(Of hardware)
Public Shared gridScreenResolutionsList As New System.ComponentModel.BindingList(Of screenResolutions)

''' <summary>
''' Reads the account XML into the three site lists. For each matching element it takes three values
''' in document order: id, then nickname, then key. Any exception shows its message and leaves the
''' entries added before it. The reader is closed either way.
''' </summary>
Public Shared Sub getAccData()

    ' Clearing first makes a repeat call replace the list rather than extend it. If fewer sites
    ' come back than before, a selSite left over from before can point past the end.
    site_id.Clear()
    nickname.Clear()
    sitekey.Clear()

    Dim url As String = Decode("") & uname & Decode("") & pass & miscInfo

    ' DtdProcessing.Ignore lets a response with a DOCTYPE be read without an exception, and its
    ' DTD is not processed.
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Try
        ' ReadToFollowing returns False when no later element has that name, which ends the loop.
        ' Each pass handles one element and its following fields.
        Do While reader.ReadToFollowing(Decode("wŪɶͤ"))

            ' ReadElementContentAsString returns an element's text and leaves the reader after its
            ' end tag. The three values are therefore consumed strictly in document order.
            reader.ReadToFollowing(Decode(""))

            ' site_id gets its entry before nickname and sitekey. An exception between these Adds
            ' leaves the three lists with different counts.
            site_id.Add(reader.ReadElementContentAsString)

            reader.MoveToNextAttribute()

            nickname.Add(reader.ReadElementContentAsString)

            reader.MoveToNextAttribute()

            sitekey.Add(reader.ReadElementContentAsString)

        Loop
    Catch ex As Exception
        ' This is the only method here that shows errors to the user; the report methods swallow
        ' theirs in empty Catch blocks.
        MessageBox.Show(ex.Message)
    Finally
        ' Close runs in Finally, so the response stream is released whether the loop ends normally
        ' or by exception.
        reader.Close()
    End Try

End Sub

''' <summary>
''' Rebuilds gridVisitorList with one visitor per matching element. Nine values are read in a fixed
''' sequence: id and uniqueness, action count and total time, referrer, last-action date and
''' nickname, then location and flag. The visitor constructor receives them in that same order.
''' </summary>
Public Shared Sub genVisitorList()

    ' The list is cleared before the request, so a failed fetch leaves the grid empty or partly
    ' filled instead of showing the previous report.
    gridVisitorList.Clear()

    ' Id and key are both taken at index selSite, so they always come from the same account entry.
    ' This line runs outside the Try, so an invalid selSite or an empty site list reaches the
    ' caller as an exception.
    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    ' Every report URL has this shape: site part, then timeSpan(seltime), then miscInfo.
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim referrer As String
    Dim visitor_id As String
    Dim date_last_action As String
    Dim nickname As String
    Dim uniqueness As Long
    Dim visitor_id_actions As Long
    Dim time_total As Long
    Dim location As String
    Dim flag As String

    Try

        ' One pass per matching element. Every field is read before Add, so no row carries a value
        ' left over from the previous element.
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))

            reader.ReadToFollowing(Decode(""))

            visitor_id = reader.ReadElementContentAsString

            reader.MoveToNextAttribute()

            ' CLng throws on text it cannot convert, and nothing catches it inside the loop. One
            ' bad number ends the whole report through the outer Catch, keeping only the rows
            ' already added.
            uniqueness = CLng(reader.ReadElementContentAsString)

            ' ReadToFollowing jumps forward to the next element of the given name, skipping
            ' anything between, and the reader never goes back. The named elements must therefore
            ' appear in this order.
            reader.ReadToFollowing(Decode(""))

            visitor_id_actions = CLng(reader.ReadElementContentAsString)

            reader.MoveToNextAttribute()

            ' Total time is also converted with CLng, so a fractional or non-numeric value has the
            ' same loop-ending effect as a bad uniqueness value.
            time_total = CLng(reader.ReadElementContentAsString)

            reader.ReadToFollowing(Decode(""))

            reader.MoveToNextAttribute()

            referrer = reader.ReadElementContentAsString

            reader.MoveToNextAttribute()

            date_last_action = reader.ReadElementContentAsString

            reader.MoveToNextAttribute()

            nickname = reader.ReadElementContentAsString

            reader.ReadToFollowing(Decode(""))

            ' Location and flag are the last two reads. If a response ends after the nickname,
            ' this reach past the end is what fails.
            location = reader.ReadElementContentAsString

            reader.MoveToNextAttribute()

            flag = reader.ReadElementContentAsString

            gridVisitorList.Add(New visitor(visitor_id, uniqueness, visitor_id_actions, time_total, referrer, date_last_action, nickname, location, flag))

        Loop

    Catch ex As Exception

    Finally
        ' The empty Catch above means a caller cannot tell a failed fetch from an empty report;
        ' only the list's contents differ.
        reader.Close()
    End Try

End Sub

''' <summary>
''' Rebuilds gridActionList with one action per matching element. Nickname is found by name, then
''' type, link and modified date are read in order from the next named group.
''' </summary>
Public Shared Sub genActionList()

    gridActionList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    ' [type] needs brackets because Type is a reserved word in Visual Basic.
    Dim [type] As String
    Dim nickname As String
    Dim link As String
    Dim date_modified As String

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))

            reader.ReadToFollowing(Decode(""))

            nickname = reader.ReadElementContentAsString

            reader.ReadToFollowing(Decode(""))

            ' All four action fields are strings, so no conversion can fail here; only missing or
            ' malformed XML ends the loop early.
            [type] = reader.ReadElementContentAsString

            reader.MoveToNextAttribute()

            link = reader.ReadElementContentAsString

            reader.MoveToNextAttribute()

            date_modified = reader.ReadElementContentAsString

            ' Arguments are passed in read order: nickname, type, link, date.
            gridActionList.Add(New action(nickname, [type], link, date_modified))

        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column report of a grouping value, a visitor count and an average time. Most methods below
''' repeat this exact parse with a different target list and row type.
''' </summary>
Public Shared Sub genTrafficSourceList()

    gridTrafficSourceList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim source As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            ' Every report from here to genScreenResolutionsList locates its first column by this
            ' same decoded element name, inside the same outer element name.
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            source = reader.ReadElementContentAsString

            reader.MoveToNextAttribute()

            ' A visitor count CLng cannot convert ends the whole report through the outer Catch.
            visitors = CLng(reader.ReadElementContentAsString)

            reader.MoveToNextAttribute()
            ' Only the average time gets its own Try. Text CDbl cannot convert becomes 0, and the
            ' row is still added with that 0.
            Try
                ' CDbl converts using the current culture's number format, so the same text can
                ' produce a different number on machines with other regional settings.
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try

            gridTrafficSourceList.Add(New trafficSource(source, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Same three-column parse as genTrafficSourceList, except that two text substitutions are applied
''' to the first column before it is stored.
''' </summary>
Public Shared Sub genEngagementActionsList()

    gridEngagementActionsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            ' Both Replace calls run in this order on the same string, so text produced by the
            ' first substitution is also subject to the second.
            value = value.Replace(Decode(""), Decode("?"))
            value = value.Replace(Decode(""), Decode("="))
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            ' MoveToNextAttribute sits inside the inner Try here, so a failure at either step
            ' becomes a 0 average instead of ending the loop.
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridEngagementActionsList.Add(New engagementActions(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Parses exactly as genEngagementActionsList, with the same two substitutions, but fills
''' gridEngagementTimesList. If the substitutions change, both methods need the change.
''' </summary>
Public Shared Sub genEngagementTimesList()

    gridEngagementTimesList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            value = value.Replace(Decode(""), Decode("?"))
            value = value.Replace(Decode(""), Decode("="))
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try

            gridEngagementTimesList.Add(New engagementTimes(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Four-column variant: after the average time it reads first_action_type. That read is outside the
''' inner Try, so a failure there ends the loop rather than defaulting.
''' </summary>
Public Shared Sub genPagesList()

    gridPagesList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double
    Dim first_action_type As String

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            reader.MoveToNextAttribute()
            ' This is a plain string read with no conversion; it fails only on the XML itself.
            first_action_type = reader.ReadElementContentAsString
            gridPagesList.Add(New pages(value, visitors, avg_time_pretty, first_action_type))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Same four-field parse as genPagesList, filling gridEntranceList with entrance rows.
''' </summary>
Public Shared Sub genEntranceList()

    gridEntranceList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double
    Dim first_action_type As String

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            reader.MoveToNextAttribute()
            first_action_type = reader.ReadElementContentAsString
            gridEntranceList.Add(New entrance(value, visitors, avg_time_pretty, first_action_type))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Has no average time: the third value read goes into first_action_type. The third element of each
''' group therefore feeds a different column here than in genPagesList.
''' </summary>
Public Shared Sub genExitPagesList()

    gridExitPagesList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long

    Dim first_action_type As String

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            ' With no inner Try in this method, a bad count or a failed third read both end the
            ' report early.
            visitors = CLng(reader.ReadElementContentAsString)
            reader.MoveToNextAttribute()
            first_action_type = reader.ReadElementContentAsString
            gridExitPagesList.Add(New exitPages(value, visitors, first_action_type))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Same four-field parse as genPagesList, filling gridDownloadsList.
''' </summary>
Public Shared Sub genDownloadsList()

    gridDownloadsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double
    Dim first_action_type As String

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            reader.MoveToNextAttribute()
            first_action_type = reader.ReadElementContentAsString
            gridDownloadsList.Add(New downloads(value, visitors, avg_time_pretty, first_action_type))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Same four-field parse as genPagesList, filling gridEventsList.
''' </summary>
Public Shared Sub genEventsList()

    gridEventsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double
    Dim first_action_type As String

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            reader.MoveToNextAttribute()
            first_action_type = reader.ReadElementContentAsString
            gridEventsList.Add(New events(value, visitors, avg_time_pretty, first_action_type))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Same four-field parse, but the time is held in avg_time_total and passed as the video
''' constructor's third argument.
''' </summary>
Public Shared Sub genVideoList()

    gridVideoList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim avg_time_total As Double
    Dim visitors As Long
    Dim first_action_type As String


    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_total = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                ' As in the other reports, a time that cannot be converted is stored as 0, not
                ' skipped.
                avg_time_total = 0
            End Try
            reader.MoveToNextAttribute()
            first_action_type = reader.ReadElementContentAsString
            gridVideoList.Add(New video(value, visitors, avg_time_total, first_action_type))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Same four-field parse as genPagesList, filling gridReferrersList.
''' </summary>
Public Shared Sub genReferrersList()

    gridReferrersList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double
    Dim first_action_type As String

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            reader.MoveToNextAttribute()
            first_action_type = reader.ReadElementContentAsString
            gridReferrersList.Add(New referrers(value, visitors, avg_time_pretty, first_action_type))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse like genTrafficSourceList, filling gridReferingDomainsList.
''' </summary>
Public Shared Sub genReferingDomainsList()

    gridReferingDomainsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridReferingDomainsList.Add(New referingDomains(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Four-column parse like genPagesList, filling gridOutbondLinksList.
''' </summary>
Public Shared Sub genOutbondLinksList()

    gridOutbondLinksList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double
    Dim first_action_type As String

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            reader.MoveToNextAttribute()
            first_action_type = reader.ReadElementContentAsString
            gridOutbondLinksList.Add(New outbondLinks(value, visitors, avg_time_pretty, first_action_type))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridSearchesList.
''' </summary>
Public Shared Sub genSearchesList()

    gridSearchesList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridSearchesList.Add(New searches(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridKeywordsList.
''' </summary>
Public Shared Sub genKeywordsList()

    gridKeywordsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridKeywordsList.Add(New keywords(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridSearchesEngineList.
''' </summary>
Public Shared Sub genSearchesEngineList()

    gridSearchesEngineList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridSearchesEngineList.Add(New searchesEngine(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridGoalsList.
''' </summary>
Public Shared Sub genGoalsList()

    gridGoalsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridGoalsList.Add(New goals(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridSplitTestsList.
''' </summary>
Public Shared Sub genSplitTestsList()

    gridSplitTestsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridSplitTestsList.Add(New splitTests(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridCampaignsList.
''' </summary>
Public Shared Sub genCampaignsList()

    gridCampaignsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridCampaignsList.Add(New campaigns(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridTweetsList.
''' </summary>
Public Shared Sub genTweetsList()

    gridTweetsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridTweetsList.Add(New tweets(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridCountriesList.
''' </summary>
Public Shared Sub genCountriesList()

    gridCountriesList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridCountriesList.Add(New countries(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridCitiesList.
''' </summary>
Public Shared Sub genCitiesList()

    gridCitiesList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridCitiesList.Add(New cities(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridRegionsList.
''' </summary>
Public Shared Sub genRegionsList()

    gridRegionsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridRegionsList.Add(New regions(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridLanguagesList.
''' </summary>
Public Shared Sub genLanguagesList()

    gridLanguagesList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridLanguagesList.Add(New languages(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridOrganizationsList.
''' </summary>
Public Shared Sub genOrganizationsList()

    gridOrganizationsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridOrganizationsList.Add(New organizations(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridHostnamesList.
''' </summary>
Public Shared Sub genHostnamesList()

    gridHostnamesList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridHostnamesList.Add(New hostnames(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridWebBrowsersList.
''' </summary>
Public Shared Sub genWebBrowsersList()

    gridWebBrowsersList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridWebBrowsersList.Add(New webBrowsers(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridOperatingSystemsList.
''' </summary>
Public Shared Sub genOperatingSystemsList()

    gridOperatingSystemsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridOperatingSystemsList.Add(New operatingSystems(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridHardwareList.
''' </summary>
Public Shared Sub genHardwareList()

    gridHardwareList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridHardwareList.Add(New hardware(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub

''' <summary>
''' Three-column parse, filling gridScreenResolutionsList; it is the last of the list-building
''' report methods.
''' </summary>
Public Shared Sub genScreenResolutionsList()

    gridScreenResolutionsList.Clear()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}

    Dim value As String
    Dim visitors As Long
    Dim avg_time_pretty As Double

    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            reader.ReadToFollowing(Decode("qŭɷͮѤ"))
            value = reader.ReadElementContentAsString
            reader.MoveToNextAttribute()
            visitors = CLng(reader.ReadElementContentAsString)
            Try
                reader.MoveToNextAttribute()
                avg_time_pretty = CDbl(reader.ReadElementContentAsString)
            Catch ex As Exception
                avg_time_pretty = 0
            End Try
            gridScreenResolutionsList.Add(New screenResolutions(value, visitors, avg_time_pretty))
        Loop
    Catch ex As Exception

    Finally
        reader.Close()
    End Try

End Sub


''' <summary>
''' Reads the summary report into the seven shared strings instead of a list. Nothing is cleared
''' first. Because the loop runs once per matching element, the last element's values win.
''' </summary>
Public Shared Sub genBasicData()

    Dim reqURL As String = Decode("") & site_id(selSite) & Decode("") & sitekey(selSite) & Decode("")
    Dim url As String = reqURL & timeSpan(seltime) & miscInfo
    Dim reader As New Xml.XmlTextReader(url) With {.DtdProcessing = Xml.DtdProcessing.Ignore}


    Try
        Do While reader.ReadToFollowing(Decode("mŷɧͬ"))
            ' Each value is found by its own element name, so the values need not be adjacent, but
            ' they must appear in this order because the reader only moves forward.
            reader.ReadToFollowing(Decode(""))
            visitors_online = reader.ReadElementContentAsString

            reader.ReadToFollowing(Decode(""))
            ' Values are stored as text, so no format conversion can fail in this method.
            visitors = reader.ReadElementContentAsString

            reader.ReadToFollowing(Decode(""))
            actions = reader.ReadElementContentAsString

            reader.ReadToFollowing(Decode(""))
            actions_average = reader.ReadElementContentAsString

            reader.ReadToFollowing(Decode(""))
            time_total_pretty = reader.ReadElementContentAsString

            reader.ReadToFollowing(Decode(""))
            time_average_pretty = reader.ReadElementContentAsString

            reader.ReadToFollowing(Decode(""))
            bounce_rate = reader.ReadElementContentAsString

        Loop
    Catch ex As Exception

    Finally
        ' If reading stops partway, the fields already assigned hold new values and the rest keep
        ' old ones, so the summary can mix two fetches.
        reader.Close()
    End Try

End Sub


''' <summary>
''' Maps each character through two XOR masks. For character i of an n-character input, the low byte
''' is XORed with n - i and the high byte with i, then the two bytes are rejoined. In a 3-character
''' input, index 0 uses masks 3 and 0 and index 2 uses masks 1 and 2. Because the low mask depends
''' on the length, the same character maps differently in inputs of different lengths.
''' </summary>
Friend Shared Function Decode(ByVal encoded As String) As String
    Dim length As Integer = encoded.Length, chars As Char() = New Char(length - 1) {}, index As Integer = 0
    While index < chars.Length
        ' And &HFF keeps each result within a byte, so CByte cannot overflow. With length 300 at
        ' index 0, only the low eight bits of 300 matter: 300 is &H12C, so the low byte is XORed
        ' with 44.
        Dim ch As Char = encoded(index), low As Byte = CByte((AscW(ch) Xor (length - index)) And &HFF), high As Byte = CByte(((AscW(ch) >> 8) Xor index) And &HFF)
        ' Shifting high by 8 and Or-ing in low gives a value from 0 to 65535, which is exactly the
        ' range ChrW accepts.
        chars(index) = ChrW((CInt(high) << 8) Or low)
        index += 1
    End While
    ' String.Intern returns the pooled instance, so repeated calls with the same input share one
    ' string object for the life of the process.
    Return String.Intern(New String(chars))
End Function

End Class

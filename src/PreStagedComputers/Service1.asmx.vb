Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Imports Microsoft.ConfigurationManagement.ManagementProvider
Imports System.Management
Imports Microsoft.ConfigurationManagement.ManagementProvider.WqlQueryEngine

''' <summary>
''' Exposes SOAP web methods that read and write computer prestaging data in two SQL databases and a
''' Configuration Manager site. The constructor loads the connection strings. SQL-backed methods
''' fill a DataTable through a SqlDataAdapter. Site-side work goes either through raw WMI
''' (ManagementScope) or through a WqlConnectionManager from Connect, which is passed into
''' AddNewComputer, AssociateComputer and GetResourceID. Every public method copies its findings
''' into a freshly built DataTable, wraps it in a named DataSet and returns it as an
''' XmlDataDocument, so the table and column names are the XML contract callers parse.
''' </summary>
<System.Web.Services.WebService(Namespace:="http://QUALAZA/PreStagedComputers/", Name:="PreStagedComputers", Description:="Handles Prestaging Computers in MDT DB")> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class Service1
    Inherits System.Web.Services.WebService
    ''' <summary>
    ''' Connection strings filled by the constructor from the MDTDB, MDTDBPWD, SCCMDB and SCCMDBPWD
    ''' entries; the shown methods query through _MDTPWConnStr and _SCCMPWDConnStr.
    ''' </summary>
    Dim _MDTConnStr As String = ""
    Dim _MDTPWConnStr As String = ""
    Dim _SCCMConnStr As String = ""
    Dim _SCCMPWDConnStr As String = ""


    ''' <summary>
    ''' ASMX creates a service instance per request, so these lookups run on every call. A missing
    ''' entry makes ConnectionStrings(name) return Nothing, and the ConnectionString access then
    ''' throws before any web method runs.
    ''' </summary>
    Public Sub New()
        _MDTConnStr = ConfigurationManager.ConnectionStrings("MDTDB").ConnectionString
        _MDTPWConnStr = ConfigurationManager.ConnectionStrings("MDTDBPWD").ConnectionString
        _SCCMConnStr = ConfigurationManager.ConnectionStrings("SCCMDB").ConnectionString
        _SCCMPWDConnStr = ConfigurationManager.ConnectionStrings("SCCMDBPWD").ConnectionString
    End Sub

    ''' <summary>
    ''' Lists the collections that have an advertisement for a task sequence package whose TS_Type
    ''' is 2, one output row per collection; if none match, it returns a single marker row so
    ''' callers always get at least one RESULTS row.
    ''' </summary>
    <WebMethod()> _
    Public Function JarmaDarakowikj() As System.Xml.XmlDocument
        Dim dtResults = New DataTable("RESULTS")
        Dim LocColumn As DataColumn = New DataColumn("TSCOLLECTIONID")
        Dim CommentColumn As DataColumn = New DataColumn("TSCOLLECTIONCOMMENT")
        Dim NameColumn As DataColumn = New DataColumn("TSCOLLECTIONNAME")

        ' Columns are added as ID, Name, Comment, which fixes the element order inside each
        ' RESULTS element of the returned XML.
        dtResults.Columns.Add(LocColumn)
        dtResults.Columns.Add(NameColumn)
        dtResults.Columns.Add(CommentColumn)

        Dim newRow As DataRow
        Dim strQuery = ""
        ' Nested IN subqueries: task sequence packages with TS_Type 2, then their advertisements,
        ' then the collections those advertisements target.
        strQuery = "Select CollectionID,Name,Comment From v_Collection "
        strQuery += "Where CollectionID IN(Select CollectionID From v_Advertisement "
        strQuery += " Where v_Advertisement.PackageID IN(Select PackageID  From v_TaskSequencePackage Where TS_Type = 2) )"

        Dim SCCMDBCmd = New SqlDataAdapter(strQuery, _SCCMPWDConnStr)

        Dim SCCMdt = New DataTable
        SCCMDBCmd.Fill(SCCMdt)
        If SCCMdt.Rows.Count > 0 Then

            For Each row As DataRow In SCCMdt.Rows
                newRow = dtResults.NewRow()
                newRow("TSCOLLECTIONID") = row("CollectionID")
                newRow("TSCOLLECTIONNAME") = row("Name")
                newRow("TSCOLLECTIONCOMMENT") = row("Comment")
                dtResults.Rows.Add(newRow)
            Next
        Else
            ' Only TSCOLLECTIONID is set on the marker row; the name and comment stay null and so
            ' are omitted from its XML element.
            newRow = dtResults.NewRow()
            newRow("TSCOLLECTIONID") = "NO_COLLECTIONS_FOUND"
            dtResults.Rows.Add(newRow)
        End If

        Dim ds = New DataSet("dsPreStaged")
        ds.Tables.Add(dtResults)

        ' XmlDataDocument stays synchronised with the DataSet, so the document element is
        ' dsPreStaged and each row becomes a RESULTS child.
        Dim XmlDoc = New XmlDataDocument(ds)
        Return XmlDoc

    End Function

    ''' <summary>
    ''' Normalises the MAC and UUID, imports a new computer record into the site through
    ''' AddNewComputer, and returns one COMPUTERINFO row echoing the values actually sent plus the
    ''' new ResourceID.
    ''' </summary>
    <WebMethod()> _
    Public Function CreateResourceRecord(ByVal MACAddress As String, ByVal UUID As String, ByVal ComputerName As String) As System.Xml.XmlDocument

        Dim dtResults = New DataTable("COMPUTERINFO")
        Dim MacColumn As DataColumn = New DataColumn("MAC")
        Dim UuidColumn As DataColumn = New DataColumn("UUID")
        Dim NameColumn As DataColumn = New DataColumn("NAME")
        Dim ResourceColumn As DataColumn = New DataColumn("ResourceID")

        dtResults.Columns.Add(MacColumn)
        dtResults.Columns.Add(UuidColumn)
        dtResults.Columns.Add(NameColumn)
        dtResults.Columns.Add(ResourceColumn)
        Dim newRow As DataRow = dtResults.NewRow()

        Dim validMACtoCheck As Boolean
        Dim validUUIDtoCheck As Boolean
        If Not String.IsNullOrEmpty(MACAddress) Then
            ' Upper-casing first means the later colon format and the value sent to the site are
            ' always in capitals.
            MACAddress = MACAddress.ToUpper
            ' A bare 12-digit MAC is split into colon pairs: index runs 1, 3, 5, 7, 9, so
            ' "001A2B3C4D5E" becomes "00:1A:2B:3C:4D:" plus Right(…, 2), giving
            ' "00:1A:2B:3C:4D:5E".
            If Len(MACAddress) = 12 Then
                validMACtoCheck = True
                'convert the mac address to standard format ie 00-00-00-00-00-01 or 00:00:00:00:00:01
                Dim Convertedmac = ""
                For index As Integer = 1 To 10 Step 2
                    Convertedmac += Mid(MACAddress, index, 2) & ":"
                Next
                Convertedmac += Right(MACAddress, 2)
                MACAddress = Convertedmac

            End If

            ' Skipped after the 12-digit branch because the flag is already set. For a
            ' 17-character input, the character at position 3 is taken as the separator and every
            ' occurrence is turned into a colon, so "00-1A-2B-3C-4D-5E" becomes
            ' "00:1A:2B:3C:4D:5E".
            If Len(MACAddress) = 17 And Not validMACtoCheck Then
                validMACtoCheck = True
                Dim findandreplace = Mid(MACAddress, 3, 1)
                MACAddress = MACAddress.Replace(findandreplace, ":")
            End If

        End If

        ' Validity is decided again purely by length, so empty, Nothing (Len gives 0) or oddly
        ' sized input all end up invalid here.
        If Len(MACAddress) = 17 Then
            validMACtoCheck = True
        Else
            validMACtoCheck = False
        End If

        validUUIDtoCheck = False
        ' Only a 32-character UUID is kept; a 36-character hyphenated form or anything else is
        ' blanked below.
        If Len(UUID) = 32 Then
            validUUIDtoCheck = True
        End If

        ' Invalid values are sent as empty strings rather than Nothing.
        If Not validMACtoCheck Then MACAddress = ""
        If Not validUUIDtoCheck Then UUID = ""

        Dim newResourceID As Integer
        ' The record is imported even when both identifiers were blanked; Using disposes the
        ' connection that Connect handed over.
        Using connection As WqlConnectionManager = Connect()
            newResourceID = AddNewComputer(ComputerName, UUID, MACAddress, connection)
        End Using

        newRow = dtResults.NewRow()
        ' The EMPTY labels appear only in the reply when both identifiers were rejected; the site
        ' import above already used the empty strings.
        If String.IsNullOrEmpty(MACAddress) And String.IsNullOrEmpty(UUID) Then
            newRow("MAC") = "MAC EMPTY"
            newRow("UUID") = "UUID EMPTY"
            newRow("NAME") = ComputerName
        Else
            newRow("MAC") = MACAddress
            newRow("UUID") = UUID
            newRow("NAME") = ComputerName
        End If
        newRow("ResourceID") = newResourceID

        dtResults.Rows.Add(newRow)

        Dim ds = New DataSet("ADDCOMPUTER")
        ds.Tables.Add(dtResults)

        Dim XmlDoc = New XmlDataDocument(ds)
        Return XmlDoc

    End Function

    ''' <summary>
    ''' Looks up both computer names in the site, asks the site to associate them for state
    ''' migration, and returns the outcome text in one ASSRESULT row.
    ''' </summary>
    <WebMethod()> _
    Public Function CreateAssociation(ByVal strSourceComputerName As String, ByVal strDestinationComputer As String) As System.Xml.XmlDocument

        Dim strAssResults As String = "UNEXPECTED ERROR"
        Using connection As WqlConnectionManager = Connect()
            ' GetResourceID returns "" for an unknown name, and its SmsException is not caught
            ' here, so a failed lookup surfaces as a SOAP fault rather than as result text.
            Dim strSourceComputerResourceID As String = GetResourceID(connection, strSourceComputerName)
            Dim strDestinationComputerResourceID As String = GetResourceID(connection, strDestinationComputer)
            ' Built before the call so the IDs actually used can be echoed back if the association
            ' fails.
            Dim strValuesUsed = "strSourceComputerResourceID=" & strSourceComputerResourceID & " AND strDestinationComputerResourceID=" & strDestinationComputerResourceID
            Try
                strAssResults = AssociateComputer(strSourceComputerResourceID, strDestinationComputerResourceID, connection)
            Catch ex As Exception
                ' Failures from AssociateComputer are turned into a returned message, not a fault,
                ' so callers must inspect the ASSRESULT text.
                strAssResults = ex.Message() & " Values Used (" & strValuesUsed & ")"
            End Try
        End Using


        Dim dtResults = New DataTable("ASSRESULT")
        Dim ResultsColumn As DataColumn = New DataColumn("ASSRESULT")

        dtResults.Columns.Add(ResultsColumn)


        Dim newRow As DataRow = dtResults.NewRow()

        newRow("ASSRESULT") = strAssResults

        dtResults.Rows.Add(newRow)

        Dim ds = New DataSet("dsPreStaged")
        ds.Tables.Add(dtResults)

        Dim XmlDoc = New XmlDataDocument(ds)
        Return XmlDoc

    End Function

    ''' <summary>
    ''' Runs sp_UpdateConfigurationWithMACUUID and returns the first column of each row it yields as
    ''' UPDATECONFIGRESULT rows; an empty result set gives an empty table.
    ''' </summary>
    <WebMethod()> _
    Public Function UpdateConfigurationWithMACUUID(ByVal MACAddress As String, ByVal UUID As String, ByVal IDENT As Integer) As XmlDataDocument
        ' The command type stays Text, so this is a batch that passes the three named parameters
        ' positionally to the procedure.
        Dim sqlstr As String = "sp_UpdateConfigurationWithMACUUID @MACAddress, @UUID, @IDENT"

        Dim PreStagedDBCmd = New SqlDataAdapter(sqlstr, _MDTPWConnStr)
        ' If(x, "") substitutes an empty string when the caller sends Nothing, so the parameters
        ' are never null.
        PreStagedDBCmd.SelectCommand.Parameters.AddWithValue("@MACAddress", If(MACAddress, ""))
        PreStagedDBCmd.SelectCommand.Parameters.AddWithValue("@UUID", If(UUID, ""))
        ' IDENT is sent as its string form, e.g. 42 becomes "42".
        PreStagedDBCmd.SelectCommand.Parameters.AddWithValue("@IDENT", CType(IDENT, String))

        Dim dt = New DataTable
        PreStagedDBCmd.Fill(dt)

        Dim dtResults = New DataTable("RESULTS")
        Dim UpdateConfigResultColumn As DataColumn = New DataColumn("UPDATECONFIGRESULT")

        dtResults.Columns.Add(UpdateConfigResultColumn)

        Dim newRow As DataRow
        For Each row As DataRow In dt.Rows
            newRow = dtResults.NewRow()
            newRow("UPDATECONFIGRESULT") = row(0)
            dtResults.Rows.Add(newRow)
        Next

        Dim ds = New DataSet("dsPreStaged")
        ds.Tables.Add(dtResults)

        Dim XmlDoc = New XmlDataDocument(ds)
        Return XmlDoc

    End Function

    ''' <summary>
    ''' Returns every row of sp_GetConfigurations as an ITEM element carrying ID and DESCRIPTION.
    ''' </summary>
    <WebMethod()> _
    Public Function GetConfigurations() As System.Xml.XmlDocument
        Dim sqlstr As String = "sp_GetConfigurations"
        Dim PreStagedDBCmd = New SqlDataAdapter(sqlstr, _MDTPWConnStr)

        Dim dt = New DataTable
        PreStagedDBCmd.Fill(dt)
        Dim dtConfigurations = New DataTable("ITEM")

        Dim objConfigIDColumn As DataColumn = New DataColumn("ConfigID")
        Dim objConfigDescriptionColumn As DataColumn = New DataColumn("ConfigDescription")
        Dim objConfigCommentsColumn As DataColumn = New DataColumn("ConfigComments")

        dtConfigurations.Columns.Add(objConfigIDColumn)
        dtConfigurations.Columns.Add(objConfigDescriptionColumn)
        dtConfigurations.Columns.Add(objConfigCommentsColumn)

        Dim r As DataRow = dtConfigurations.NewRow()
        For Each row As DataRow In dt.Rows
            r = dtConfigurations.NewRow()
            ' Source columns are read by name, so the procedure must return ID and DESCRIPTION
            ' columns or the indexer throws.
            r("ConfigID") = row("ID")
            r("ConfigDescription") = row("DESCRIPTION")
            r("ConfigComments") = "NOT IMPLEMENTED YET"
            dtConfigurations.Rows.Add(r)
        Next

        Dim ds = New DataSet("CONFIGURATIONS")
        ds.Tables.Add(dtConfigurations)

        Dim XmlDoc = New XmlDataDocument(ds)
        Return XmlDoc
    End Function

    ''' <summary>
    ''' Finds site computers by MAC or UUID over WMI, then, when exactly one matches, lists the task
    ''' sequence advertisements targeting its collections. It returns one row with counts and
    ''' pipe-joined names; the NO TASK SEQUENCE ADS FOUND defaults survive when nothing is found.
    ''' </summary>
    <WebMethod()> _
    Public Function GetComputerInformation(ByVal MACAddress As String, ByVal UUID As String) As System.Xml.XmlDocument
        Dim strSourceCollectionIDs = ""
        Dim AdvertisementNames As String = "NO TASK SEQUENCE ADS FOUND"
        Dim bUseDefaultNone As Boolean = False

        Dim MatchingResourceID = 0
        Dim NumResources = 0
        Dim NumTaskSequences = 0
        Dim TaskSequenceNames As String = "NO TASK SEQUENCE ADS FOUND"
        Dim TaskSequenceDescriptions As String = "NO TASK SEQUENCE ADS FOUND"
        Dim TaskSequenceCategories As String = "NO TASK SEQUENCE ADS FOUND"

        'collecting info from config file

        Dim strSiteServer = ConfigurationManager.AppSettings("strSiteServer")
        Dim strSiteCode = ConfigurationManager.AppSettings("strSiteCode")
        Dim strUserName = ConfigurationManager.AppSettings("strUserName")
        Dim strPassword = ConfigurationManager.AppSettings("strPassword")

        bUseDefaultNone = False

        'Create the COmputerInfo Datatable
        Dim strLocalComputerName = System.Net.Dns.GetHostName.ToUpper
        ' A missing strSiteServer setting makes ToUpper throw here, before any connection is
        ' attempted.
        Dim strSiteServerNameToVerify = strSiteServer.ToUpper

        Dim dtResults = New DataTable("dtComputerInformation")
        Dim ResourceColumn As DataColumn = New DataColumn("RESOURCEID")
        Dim CountColumn As DataColumn = New DataColumn("NUMRESOURCES")
        Dim TaskSeqAdvertNameColumn As DataColumn = New DataColumn("ADVERTISEMENTNAME")
        Dim TaskSeqNameColumn As DataColumn = New DataColumn("TSNAME")
        Dim TaskSeqDescriptionColumn As DataColumn = New DataColumn("TSDESCRIPTION")
        Dim TaskSeqCategoryColumn As DataColumn = New DataColumn("TSCATEGORY")
        Dim TaskSeqCountColumn As DataColumn = New DataColumn("NUMTSS")

        dtResults.Columns.Add(ResourceColumn)
        dtResults.Columns.Add(CountColumn)
        dtResults.Columns.Add(TaskSeqAdvertNameColumn)
        dtResults.Columns.Add(TaskSeqNameColumn)
        dtResults.Columns.Add(TaskSeqDescriptionColumn)
        dtResults.Columns.Add(TaskSeqCategoryColumn)
        dtResults.Columns.Add(TaskSeqCountColumn)

        Dim newRow As DataRow = dtResults.NewRow()

        ' EscapeWql turns a Nothing MAC into "", and the UUID clause is added only for a non-empty
        ' UUID (Nothing compares equal to "" in VB).
        Dim strWQLToExecute = "SELECT * FROM SMS_R_System WHERE MacAddresses = '" & EscapeWql(MACAddress) & "'"
        If UUID <> "" Then strWQLToExecute += " or SMBIOSGUID = '" & EscapeWql(UUID) & "'"

        Dim objWMIService As ManagementScope
        Dim objComputers As ManagementObjectSearcher


        ' InStr returns a position, and a non-zero value from either containment check counts as
        ' true. So if either name contains the other, the host is treated as the site server and
        ' the process identity is used with impersonation; otherwise the configured account
        ' connects remotely. Connect uses the same test.
        If (InStr(strSiteServerNameToVerify, strLocalComputerName) Or InStr(strLocalComputerName, strSiteServerNameToVerify)) Then
            objWMIService = New ManagementScope("\\" & strSiteServer & "\root\SMS\SITE_" & strSiteCode)
            objWMIService.Options.Authentication = AuthenticationLevel.Default
            objWMIService.Options.Impersonation = ImpersonationLevel.Impersonate
            objWMIService.Connect()
        Else
            ' Assigning the new ConnectionOptions replaces the scope's options, so the
            ' authentication level must be set after it.
            Dim objConn As New ConnectionOptions
            objConn.Username = strUserName
            objConn.Password = strPassword
            objWMIService = New ManagementScope("\\" & strSiteServer & "\root\SMS\SITE_" & strSiteCode)
            objWMIService.Options = objConn
            objWMIService.Options.Authentication = AuthenticationLevel.Default
            objWMIService.Connect()
        End If


        'Query for computers.
        objComputers = New ManagementObjectSearcher(strWQLToExecute)
        objComputers.Scope = objWMIService


        ' Every match is counted, but only the highest ResourceID is kept; the comparison uses
        ' late binding on the WMI property value.
        For Each objComputer As ManagementObject In objComputers.Get()

            If objComputer("RESOURCEID") > MatchingResourceID Then MatchingResourceID = CType(objComputer("RESOURCEID"), Integer)

            NumResources += 1
        Next


        Dim objResourceCollections As ManagementObjectSearcher
        Dim objResource As ManagementObject

        ' With zero or several matches the collection list stays empty, so no advertisements can
        ' match below.
        If NumResources = 1 Then

            ' WQL accepts the numeric ResourceID written as a quoted literal.
            strWQLToExecute = "SELECT CollectionID FROM SMS_FullCollectionMembership WHERE RESOURCEID = '" & MatchingResourceID & "'"
            objResourceCollections = New ManagementObjectSearcher(strWQLToExecute)
            objResourceCollections.Scope = objWMIService

            For Each objResource In objResourceCollections.Get()
                If strSourceCollectionIDs = "" Then
                    strSourceCollectionIDs = objResource("CollectionID").ToString
                Else
                    ' IDs are joined with "', '" so the IN('…') wrapper below yields a proper
                    ' list, e.g. A and B give IN('A', 'B').
                    strSourceCollectionIDs += "', '" & objResource("CollectionID").ToString
                End If
            Next

        End If

        If Not strSourceCollectionIDs = "" Then bUseDefaultNone = False

        ' The query runs on each call; with no collection IDs the clause becomes IN(''), which
        ' matches no rows and leaves the defaults untouched.
        If Not bUseDefaultNone Then
            Dim strSQLString As String = ""
            strSQLString = "Select ADVERTISEMENTNAME," & vbTab & "v_TaskSequencePackage.Name AS TSNAME,"
            strSQLString += "v_TaskSequencePackage.Description AS TSDESCRIPTION,v_TaskSequencePackage.Category AS TSCATEGORY "
            strSQLString += " From v_Advertisement Join v_TaskSequencePackage "
            strSQLString += " on v_Advertisement.PackageID = v_TaskSequencePackage.PackageID "
            strSQLString += " Where v_Advertisement.PackageID IN(Select PackageID From v_TaskSequencePackage Where TS_Type = 2) "
            ' The IDs come from WMI results rather than caller input and are spliced straight into
            ' the SQL text.
            strSQLString += " AND v_Advertisement.CollectionID IN('" & strSourceCollectionIDs & "')"

            Dim SCCMDBCmd = New SqlDataAdapter(strSQLString, _SCCMPWDConnStr)
            Dim dt = New DataTable
            SCCMDBCmd.Fill(dt)

            NumTaskSequences = dt.Rows.Count

            If NumTaskSequences > 0 Then

                Dim index = 0
                For Each row As DataRow In dt.Rows
                    ' The first row replaces the default text and later rows are appended with
                    ' "|", so two rows give "TS1|TS2" in each field, with positions lining up
                    ' across the four fields.
                    If index = 0 Then
                        AdvertisementNames = row("ADVERTISEMENTNAME").ToString()
                        TaskSequenceNames = row("TSNAME").ToString()
                        TaskSequenceDescriptions = row("TSDESCRIPTION").ToString()
                        TaskSequenceCategories = row("TSCATEGORY").ToString()
                    Else
                        AdvertisementNames = AdvertisementNames & "|" & row("ADVERTISEMENTNAME")
                        TaskSequenceNames = TaskSequenceNames & "|" & row("TSNAME")
                        TaskSequenceDescriptions = TaskSequenceDescriptions & "|" & row("TSDESCRIPTION")
                        TaskSequenceCategories = TaskSequenceCategories & "|" & row("TSCATEGORY")
                    End If
                    index += 1
                Next

            End If

        End If


        ' Exactly one row is returned; RESOURCEID is 0 when nothing matched, and when NUMRESOURCES
        ' exceeds 1 it holds the highest of the matching IDs.
        newRow = dtResults.NewRow()
        newRow("RESOURCEID") = MatchingResourceID
        newRow("NUMRESOURCES") = NumResources
        newRow("ADVERTISEMENTNAME") = AdvertisementNames
        newRow("TSNAME") = TaskSequenceNames
        newRow("TSDESCRIPTION") = TaskSequenceDescriptions
        newRow("TSCATEGORY") = TaskSequenceCategories
        newRow("NUMTSS") = NumTaskSequences

        dtResults.Rows.Add(newRow)

        Dim ds = New DataSet("dsPreStaged")
        ds.Tables.Add(dtResults)

        Dim XmlDoc = New XmlDataDocument(ds)
        Return XmlDoc

    End Function


    ''' <summary>
    ''' Calls sp_CheckPrestagedStatus with the four identifiers and reports in one row whether a
    ''' prestaged record exists, its ID, OsInstall flag and description, plus how many rows matched.
    ''' </summary>
    <WebMethod()> _
    Public Function CheckStaged(ByVal MACAddress As String, ByVal AssetTag As String, ByVal SerialNumber As String, ByVal UUID As String) As System.Xml.XmlDocument
        Dim sqlstr As String = "sp_CheckPrestagedStatus"
        Dim PreStagedDBCmd = New SqlDataAdapter(sqlstr, _MDTPWConnStr)
        ' With StoredProcedure type, parameters bind by name, so the names must match the
        ' procedure's declared parameters.
        PreStagedDBCmd.SelectCommand.CommandType = CommandType.StoredProcedure
        'Add Params needed for prestage table update
        PreStagedDBCmd.SelectCommand.Parameters.AddWithValue("@SerialNumber", SerialNumber)
        PreStagedDBCmd.SelectCommand.Parameters.AddWithValue("@AssetTag", AssetTag)
        PreStagedDBCmd.SelectCommand.Parameters.AddWithValue("@MacAddress", MACAddress)
        PreStagedDBCmd.SelectCommand.Parameters.AddWithValue("@UUID", UUID)

        Dim dt = New DataTable
        PreStagedDBCmd.Fill(dt)
        Dim dtPreStagedExists = New DataTable("dtPreStaged")

        Dim objPreStagedExists As DataColumn = New DataColumn("PRESTAGED")
        Dim objIDENT As DataColumn = New DataColumn("IDENT")
        Dim objAUTHORIZED As DataColumn = New DataColumn("AUTHORIZED")
        Dim objTOTALROWS As DataColumn = New DataColumn("NUMROWS")
        Dim objDESCRIPTION As DataColumn = New DataColumn("DESCRIPTION")

        dtPreStagedExists.Columns.Add(objPreStagedExists)
        dtPreStagedExists.Columns.Add(objIDENT)
        dtPreStagedExists.Columns.Add(objAUTHORIZED)
        dtPreStagedExists.Columns.Add(objTOTALROWS)
        dtPreStagedExists.Columns.Add(objDESCRIPTION)

        Dim r As DataRow = dtPreStagedExists.NewRow()
        Dim TotalRows As Integer = dt.Rows.Count

        If dt.Rows.Count > 0 Then 'PreStaged record has been found in Database
            ' Every match writes into the same single row, so the last returned row wins; NUMROWS
            ' tells callers whether there was more than one.
            For Each row As DataRow In dt.Rows
                r("IDENT") = row("ID")
                r("AUTHORIZED") = row("OsInstall")
                r("PRESTAGED") = "TRUE"
                r("DESCRIPTION") = row("Description")
            Next
        Else  'No Pre-Staged Record for the computer is found
            ' Defaults for no match: IDENT "0", and the other three fields "FALSE".
            r("IDENT") = "0"
            r("AUTHORIZED") = "FALSE"
            r("PRESTAGED") = "FALSE"
            r("DESCRIPTION") = "FALSE"
        End If
        r("NUMROWS") = TotalRows
        dtPreStagedExists.Rows.Add(r)

        Dim ds = New DataSet("dsPreStaged")
        ds.Tables.Add(dtPreStagedExists)

        Dim XmlDoc = New XmlDataDocument(ds)
        Return XmlDoc
    End Function

#Region "Helper Functions"
    ''' <summary>
    ''' Imports one machine through SMS_Site.ImportMachineEntry, adds a direct membership rule for
    ''' it to collection SMS00001, and returns the new ResourceID. SmsException is logged and
    ''' rethrown; other exceptions pass straight through.
    ''' </summary>
    Private Function AddNewComputer(ByVal netBiosName As String, ByVal smBiosGuid As String, ByVal macAddress As String, ByVal connection As WqlConnectionManager) As Integer
        Try
            ' The check uses And on Is Nothing, so it only throws when both are Nothing; empty
            ' strings pass.
            If (smBiosGuid Is Nothing And macAddress Is Nothing) Then
                Throw New ArgumentNullException("smBiosGuid or macAddress must be defined")
            End If
            If Not String.IsNullOrEmpty(macAddress) Then
                ' Dash separators become colons, e.g. 00-1A-2B-3C-4D-5E becomes 00:1A:2B:3C:4D:5E.
                macAddress = macAddress.Replace("-", ":")
            End If

            ' set up method parameters
            Dim parameters = New Dictionary(Of String, Object)

            parameters.Add("NetbiosName", netBiosName)
            parameters.Add("SMBIOSGUID", smBiosGuid)
            parameters.Add("MACAddress", macAddress)
            ' False keeps any existing record for the same identity from being replaced.
            parameters.Add("OverwriteExistingRecord", False)

            ' execute method
            Dim result As IResultObject = connection.ExecuteMethod("SMS_Site", "ImportMachineEntry", parameters)

            ' Create collection rule
            Dim collection As IResultObject = connection.GetInstance("SMS_Collection.collectionId='SMS00001'")

            ' Collection 'SMS00001' contains all systems
            Dim collectionRule As IResultObject = connection.CreateEmbeddedObjectInstance("SMS_CollectionRuleDirect")
            ' The direct rule ties the collection to the exact ResourceID returned by the import.
            collectionRule("ResourceClassName").StringValue = "SMS_R_System"
            collectionRule("ResourceID").IntegerValue = result("ResourceID").IntegerValue

            Dim addMemberShipParams As New Dictionary(Of String, Object)
            addMemberShipParams.Add("collectionRule", collectionRule)

            ' Add membership rule to invoke membership evaluation
            collection.ExecuteMethod("AddMembershipRule", addMemberShipParams)

            ' Reads the ResourceID again from the import result; it is the same value used in the
            ' membership rule.
            Return result("ResourceID").IntegerValue
        Catch ex As SmsException
            Console.WriteLine("failed to add the computer" & ex.Message)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' This method will use the connection manager to Connect
    ''' </summary>
    Private Function Connect() As WqlConnectionManager
        ' Builds and connects a WqlConnectionManager from appSettings, using the same host-name
        ' containment test as GetComputerInformation to pick integrated or explicit credentials.
        ' The caller owns the returned connection and must dispose it.
        Dim strUserName As String
        Dim strPassword As String
        Dim strSiteServer = ConfigurationManager.AppSettings("strSiteServer")
        Dim strSiteCode = ConfigurationManager.AppSettings("strSiteCode")
        strUserName = ConfigurationManager.AppSettings("strUserName")
        strPassword = ConfigurationManager.AppSettings("strPassword")
        Dim strLocalComputerName = System.Net.Dns.GetHostName.ToUpper
        Dim strSiteServerNameToVerify = strSiteServer.ToUpper

        Try
            Dim namedValues As New SmsNamedValuesDictionary()

            Dim connection As New WqlConnectionManager(namedValues)

            If (InStr(strSiteServerNameToVerify, strLocalComputerName) Or InStr(strLocalComputerName, strSiteServerNameToVerify)) Then
                connection.Connect(strSiteServer)
            Else
                connection.Connect(strSiteServer, strUserName, strPassword)
            End If

            ' The connection is returned only after Connect succeeds; on SmsException or
            ' UnauthorizedAccessException the message is written and the exception rethrown.
            Return connection

        Catch ex As Microsoft.ConfigurationManagement.ManagementProvider.SmsException
            Console.WriteLine("Failed to Connect. Error: " & ex.Message())
            Throw
        Catch ex As UnauthorizedAccessException
            Console.WriteLine("Failed to authenticate. Error:" & ex.Message)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Calls SMS_StateMigration.AddAssociation with the two ResourceIDs. It returns "SUCCESS" when
    ''' the result enumerates at least one item and "" otherwise; an SmsException propagates to the
    ''' caller.
    ''' </summary>
    Private Function AssociateComputer(ByVal referenceComputerResourceId As String, ByVal destinationComputerResourceId As String, ByVal connection As WqlConnectionManager) As String
        Dim strResults As String = ""
        Try

            Dim parameters = New Dictionary(Of String, Object)
            parameters.Add("SourceClientResourceID", referenceComputerResourceId)
            parameters.Add("RestoreClientResourceID", destinationComputerResourceId)

            Dim results As IResultObject = connection.ExecuteMethod("SMS_StateMigration", "AddAssociation", parameters)
            ' Only the presence of items matters; their contents are not read.
            For Each result As IResultObject In results
                strResults = "SUCCESS"
            Next

        Catch ex As SmsException
            strResults = "failed to make the association" & ex.Message
            Throw

        End Try
        Return strResults
    End Function

    ''' <summary>
    ''' Returns the ResourceID of the site system with the given Name as a string, or "" if none;
    ''' with several systems of the same name, the last one enumerated wins.
    ''' </summary>
    Private Function GetResourceID(ByVal connection As WqlConnectionManager, ByVal ComputerName As String) As String
        Dim strMatchingResourceID As String = ""
        Try

            Dim searchResults As IResultObject = connection.QueryProcessor.ExecuteQuery("SELECT ResourceID FROM SMS_R_System Where Name = '" & EscapeWql(ComputerName) & "'")
            Dim searchItem As IResultObject


            For Each searchItem In searchResults
                strMatchingResourceID = searchItem("ResourceID").StringValue
                ' Each enumerated result object is disposed as soon as its value has been read.
                searchItem.Dispose()
            Next


        Catch ex As SmsException
            Throw
        End Try
        Return strMatchingResourceID
    End Function

    ''' <summary>
    ''' Escapes a value for a single-quoted WQL string literal; Nothing becomes "".
    ''' </summary>
    Private Function EscapeWql(ByVal value As String) As String
        If value Is Nothing Then Return ""
        ' Backslashes are doubled before quotes are escaped; in the reverse order, the backslash
        ' added for each quote would be doubled too. Example: a\b'c becomes a\\b\'c.
        Return value.Replace("\", "\\").Replace("'", "\'")
    End Function

#End Region
End Class

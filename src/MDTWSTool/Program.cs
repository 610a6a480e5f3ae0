/*
 * Maps command-line switches of the form /Method=value onto calls of three web service proxies: an
 * Active Directory service, an SCCM service and an MDT database service. Main parses the arguments
 * through Utility.Arguments and builds all three proxies. It then checks each known switch name in
 * a fixed sequence. For each switch that is present, it splits the value on ';', converts parts to
 * int or bool where the proxy signature needs them, makes the call and hands the result to Output
 * or CompIdentOutput. Those printers write results line by line, and for an empty-string result
 * they print usage found by reflection on the Active Directory proxy type. Any exception ends the
 * run and is printed by the single catch in Main.
 */
using System;
using System.ComponentModel;
using System.Web.Services;
using System.Reflection;

namespace MDTWSTool
{
    /// <summary>
    /// Program has no fields or instance members; Main and the two printers are static, and the
    /// only thing they share is the console they write to.
    /// </summary>
    class Program
    {
        /// <summary>
        /// To expose another service method, add an if block whose indexer key, proxy call and
        /// Output label all use the same name, because Output looks that label up by reflection
        /// when it has to print usage.
        /// </summary>
        static void Main(string[] args)
        {
			// Joining the raw arguments serves only to detect an empty command line; with no
			// arguments the joined string is empty and only the usage text is printed.
			string joinedArgs = string.Join(",", args);
			// Parsing of the /Name=value form shown in the usage text happens in
			// Utility.Arguments. Each check below only tests whether the indexer returns null for
			// one name, so a switch whose name is not checked here runs no block and prints
			// nothing.
			Utility.Arguments arguments = new Utility.Arguments(args);
			// A command line of one empty argument also joins to "" and prints usage. Two empty
			// arguments join to "," and go on to the switch checks instead.
			if (joinedArgs == "")
			{
				Console.WriteLine("Syntax: MDTWSTool /Method=Parameter1[;Parameter2]");
				Console.WriteLine("");
				// In this example the ';' separates the computer name from the OU path, and the
				// commas inside the path stay part of the second value.
				Console.WriteLine("Example: MDTWSTool /MoveComputerToOU=COMPUTER001;OU=Computers,DC=contoso,DC=com");
				// Returning here, before the try, means usage is printed without creating any
				// proxy or contacting any service.
				return;
			}

			// Every switch below has its own independent if, so several switches in one call all
			// run, in the order of this file rather than the order typed. The first exception
			// skips every call after it.
			try
			{
				// All three service proxies are built before any switch is checked, even though a
				// call may touch only one of them.
				MDTWebServiceAD.ActiveDirectory adws = new MDTWebServiceAD.ActiveDirectory();
				// The proxies are constructed inside the try, so an exception from any constructor
				// is printed by the catch below instead of ending the process unhandled.
				MDTWebServiceSCCM.OSDDeploymentMDTDeployment sccmws = new MDTWebServiceSCCM.OSDDeploymentMDTDeployment();
				MDTWebServiceMDT.MDTDeployment mdtws = new MDTWebServiceMDT.MDTDeployment();

				// Active Directory web service
				if (arguments["AddComputerToGroup"] != null)
				{
					// Parameters are split on ';' only, so commas stay inside a value.
					// "COMPUTER001;OU=Computers,DC=contoso,DC=com" gives p[0] = "COMPUTER001" and
					// p[1] = "OU=Computers,DC=contoso,DC=com". Fewer parts than the call reads
					// throws IndexOutOfRangeException, which lands in the catch below. Extra parts
					// are ignored. A value cannot itself contain ';'.
					string[] p = arguments["AddComputerToGroup"].Split(';');
					// A bool result prints as "True" or "False" through ToString.
					Output(new string[] { adws.AddComputerToGroup(p[0], p[1]).ToString() }, "AddComputerToGroup");
				}
				// Two-value calls follow the same shape as AddComputerToGroup above. A value like
				// "COMPUTER001;Group A" gives p[0] = "COMPUTER001" and p[1] = "Group A", and a
				// value with no ';' at all fails on p[1].
				if (arguments["AddUserToGroup"] != null)
				{
					string[] p = arguments["AddUserToGroup"].Split(';');
					// This call comes after AddComputerToGroup, so an exception there means
					// AddUserToGroup never runs, even when both switches are given.
					Output(new string[] { adws.AddUserToGroup(p[0], p[1]).ToString() }, "AddUserToGroup");
				}
				if (arguments["CopyComputer"] != null)
				{
					// Split keeps empty entries, so "PC1;;OU=X;Y" still yields four parts, and
					// p[1] reaches the service as an empty string rather than null.
					string[] p = arguments["CopyComputer"].Split(';');
					// This call reads four parts, so the value needs at least three semicolons.
					Output(new string[] { adws.CopyComputer(p[0], p[1], p[2], p[3]).ToString() }, "CopyComputer");
				}
				if (arguments["DoesComputerExist"] != null)
				{
					// Single-parameter methods get the whole switch value unsplit, so any ';' in
					// it is passed through as text.
					Output(new string[] { adws.DoesComputerExist(arguments["DoesComputerExist"]).ToString() }, "DoesComputerExist");
				}
				if (arguments["DoesUserExist"] != null)
				{
					Output(new string[] { adws.DoesUserExist(arguments["DoesUserExist"]).ToString() }, "DoesUserExist");
				}
				if (arguments["GenerateComputerName"] != null)
				{
					string[] p = arguments["GenerateComputerName"].Split(';');
					// GenerateComputerName reads p[0] to p[2]. "A;B" splits into two parts and
					// fails on p[2] with IndexOutOfRangeException before the service is called.
					Output(new string[] { adws.GenerateComputerName(p[0], p[1], p[2]).ToString() }, "GenerateComputerName");
				}
				if (arguments["GetADSite"] != null)
				{
					// This method takes no parameters. Only the presence of the switch matters,
					// and any value after it is ignored.
					Output(new string[] { adws.GetADSite() }, "GetADSite");
				}
				// The address text is passed unsplit, and no format check is made on it here.
				if (arguments["GetADSiteByIPAddress"] != null)
				{
					Output(new string[] { adws.GetADSiteByIPAddress(arguments["GetADSiteByIPAddress"]) }, "GetADSiteByIPAddress");
				}
				if (arguments["GetADSiteNames"] != null)
				{
					// Methods that return arrays are passed straight to Output, which prints one
					// element per line.
					Output(adws.GetADSiteNames(), "GetADSiteNames");
				}
				if (arguments["GetADSites"] != null)
				{
					// Array results go to Output as returned. A null array makes Output's foreach
					// throw NullReferenceException, which stops the run through Main's catch.
					Output(adws.GetADSites(), "GetADSites");
				}
				if (arguments["GetComputerAttribute"] != null)
				{
					string[] p = arguments["GetComputerAttribute"].Split(';');
					// ToString is applied to the result whatever its type, so a null result throws
					// NullReferenceException here. String results passed without ToString, as with
					// GetComputerDescription below, reach Output as null and print a blank line
					// instead.
					Output(new string[] { adws.GetComputerAttribute(p[0], p[1]).ToString() }, "GetComputerAttribute");
				}
				if (arguments["GetComputerAttributes"] != null)
				{
					Output(new string[] { adws.GetComputerAttributes(arguments["GetComputerAttributes"]).ToString() }, "GetComputerAttributes");
				}
				if (arguments["GetComputerDescription"] != null)
				{
					Output(new string[] { adws.GetComputerDescription(arguments["GetComputerDescription"]) }, "GetComputerDescription");
				}
				if (arguments["GetComputerGroups"] != null)
				{
					Output(adws.GetComputerGroups(arguments["GetComputerGroups"]), "GetComputerGroups");
				}
				if (arguments["GetComputerGroupsByName"] != null)
				{
					// This takes the same single unsplit value as GetComputerGroups; the two
					// blocks differ only in the service method called.
					Output(adws.GetComputerGroupsByName(arguments["GetComputerGroupsByName"]), "GetComputerGroupsByName");
				}
				if (arguments["GetComputerNameByNetbootGuid"] != null)
				{
					Output(new string[] { adws.GetComputerNameByNetbootGuid(arguments["GetComputerNameByNetbootGuid"]) }, "GetComputerNameByNetbootGuid");
				}
				if (arguments["GetComputerNetbootGuid"] != null)
				{
					Output(new string[] { adws.GetComputerNetbootGuid(arguments["GetComputerNetbootGuid"]) }, "GetComputerNetbootGuid");
				}
				if (arguments["GetComputerParentPath"] != null)
				{
					Output(new string[] { adws.GetComputerParentPath(arguments["GetComputerParentPath"]) }, "GetComputerParentPath");
				}
				if (arguments["GetDefaultComputerContainer"] != null)
				{
					Output(new string[] { adws.GetDefaultComputerContainer(arguments["GetDefaultComputerContainer"]) }, "GetDefaultComputerContainer");
				}
				if (arguments["GetDefaultUserContainer"] != null)
				{
					Output(new string[] { adws.GetDefaultUserContainer(arguments["GetDefaultUserContainer"]) }, "GetDefaultUserContainer");
				}
				if (arguments["GetDomains"] != null)
				{
					// GetDomains takes no argument, so the switch value is read only by the null
					// check.
					Output(adws.GetDomains(), "GetDomains");
				}
				if (arguments["GetGroupMemberNames"] != null)
				{
					// GetGroupMemberNames and GetGroupMembers below both take the group value
					// unsplit and return arrays that print one element per line.
					Output(adws.GetGroupMemberNames(arguments["GetGroupMemberNames"]), "GetGroupMemberNames");
				}
				if (arguments["GetGroupMembers"] != null)
				{
					Output(adws.GetGroupMembers(arguments["GetGroupMembers"]), "GetGroupMembers");
				}
				if (arguments["GetObjectName"] != null)
				{
					Output(new string[] { adws.GetObjectName(arguments["GetObjectName"]) }, "GetObjectName");
				}
				if (arguments["GetSCCMAssignedSite"] != null)
				{
					Output(new string[] { adws.GetSCCMAssignedSite() }, "GetSCCMAssignedSite");
				}
				if (arguments["GetSCCMAssignedSiteByIPAddress"] != null)
				{
					Output(new string[] { adws.GetSCCMAssignedSiteByIPAddress(arguments["GetSCCMAssignedSiteByIPAddress"]) }, "GetSCCMAssignedSiteByIPAddress");
				}
				if (arguments["GetSCCMServerLocatorPoints"] != null)
				{
					Output(adws.GetSCCMServerLocatorPoints(), "GetSCCMServerLocatorPoints");
				}
				if (arguments["GetSCCMSite"] != null)
				{
					Output(new string[] { adws.GetSCCMSite() }, "GetSCCMSite");
				}
				if (arguments["GetSCCMSiteByIPAddress"] != null)
				{
					Output(new string[] { adws.GetSCCMSiteByIPAddress(arguments["GetSCCMSiteByIPAddress"]) }, "GetSCCMSiteByIPAddress");
				}
				if (arguments["GetSCCMSiteServer"] != null)
				{
					Output(new string[] { adws.GetSCCMSiteServer(arguments["GetSCCMSiteServer"]) }, "GetSCCMSiteServer");
				}
				if (arguments["GetSystemContainer"] != null)
				{
					Output(new string[] { adws.GetSystemContainer(arguments["GetSystemContainer"]) }, "GetSystemContainer");
				}
				if (arguments["GetUserAttribute"] != null)
				{
					string[] p = arguments["GetUserAttribute"].Split(';');
					// GetUserAttribute has the same shape as GetComputerAttribute: "user1;mail"
					// passes p[0] = "user1" and p[1] = "mail".
					Output(new string[] { adws.GetUserAttribute(p[0], p[1]).ToString() }, "GetUserAttribute");
				}
				if (arguments["GetUserGroups"] != null)
				{
					Output(adws.GetUserGroups(arguments["GetUserGroups"]), "GetUserGroups");
				}
				if (arguments["GetUserGroupsByName"] != null)
				{
					Output(adws.GetUserGroupsByName(arguments["GetUserGroupsByName"]), "GetUserGroupsByName");
				}
				if (arguments["GetUserParentPath"] != null)
				{
					Output(new string[] { adws.GetUserParentPath(arguments["GetUserParentPath"]) }, "GetUserParentPath");
				}
				if (arguments["IsComputerGroupMember"] != null)
				{
					string[] p = arguments["IsComputerGroupMember"].Split(';');
					Output(new string[] { adws.IsComputerGroupMember(p[0], p[1]).ToString() }, "IsComputerGroupMember");
				}
				if (arguments["IsUserGroupMember"] != null)
				{
					string[] p = arguments["IsUserGroupMember"].Split(';');
					Output(new string[] { adws.IsUserGroupMember(p[0], p[1]).ToString() }, "IsUserGroupMember");
				}
				if (arguments["MoveComputerToOU"] != null)
				{
					string[] p = arguments["MoveComputerToOU"].Split(';');
					// This is the call shown in the usage example, and the OU path there is the
					// second part, so it reaches the service as p[1].
					Output(new string[] { adws.MoveComputerToOU(p[0], p[1]).ToString() }, "MoveComputerToOU");
				}
				if (arguments["MoveUserToOU"] != null)
				{
					string[] p = arguments["MoveUserToOU"].Split(';');
					Output(new string[] { adws.MoveUserToOU(p[0], p[1]).ToString() }, "MoveUserToOU");
				}
				if (arguments["RemoveComputerFromGroup"] != null)
				{
					string[] p = arguments["RemoveComputerFromGroup"].Split(';');
					Output(new string[] { adws.RemoveComputerFromGroup(p[0], p[1]).ToString() }, "RemoveComputerFromGroup");
				}
				if (arguments["RemoveUserFromGroup"] != null)
				{
					string[] p = arguments["RemoveUserFromGroup"].Split(';');
					Output(new string[] { adws.RemoveUserFromGroup(p[0], p[1]).ToString() }, "RemoveUserFromGroup");
				}
				if (arguments["SearchComputers"] != null)
				{
					// The search text is passed unsplit, so unlike the text parts of multi-value
					// calls it may contain ';'.
					Output(adws.SearchComputers(arguments["SearchComputers"]), "SearchComputers");
				}
				if (arguments["SearchUsers"] != null)
				{
					Output(adws.SearchUsers(arguments["SearchUsers"]), "SearchUsers");
				}
				if (arguments["SetComputerDescription"] != null)
				{
					string[] p = arguments["SetComputerDescription"].Split(';');
					// Text after a second ';' is dropped: "PC1;Lab;room 2" passes the description
					// "Lab", so a description cannot hold a ';'.
					Output(new string[] { adws.SetComputerDescription(p[0], p[1]).ToString() }, "SetComputerDescription");
				}
				if (arguments["SetComputerNetbootGuid"] != null)
				{
					string[] p = arguments["SetComputerNetbootGuid"].Split(';');
					Output(new string[] { adws.SetComputerNetbootGuid(p[0], p[1]).ToString() }, "SetComputerNetbootGuid");
				}

				// SCCM web service
				if (arguments["AddComputer"] != null && arguments["AddComputer"].Split(';').Length < 5)
				{
					// Reaching here means the value has one to four parts. Four parts make the
					// call, while "A;B;C" has three and fails on p[3]. A value with five or more
					// parts skips this block and is handled by the MDT AddComputer block further
					// down.
					string[] p = arguments["AddComputer"].Split(';');
					Output(new string[] { sccmws.AddComputer(p[0], p[1], p[2], p[3]).ToString() }, "AddComputer");
				}
				if (arguments["AddComputerAssociation"] != null)
				{
					string[] p = arguments["AddComputerAssociation"].Split(';');
					// AddComputerAssociation reads five parts, p[0] to p[4]; any sixth part is
					// ignored.
					Output(new string[] { sccmws.AddComputerAssociation(p[0], p[1], p[2], p[3], p[4]).ToString() }, "AddComputerAssociation");
				}
				if (arguments["AddComputerAssociationByID"] != null)
				{
					string[] p = arguments["AddComputerAssociationByID"].Split(';');
					// Convert.ToInt32 throws FormatException on text that is not a number and
					// OverflowException outside the int range, about ±2.1 billion. Either one ends
					// all remaining calls through the catch below.
					Output(new string[] { sccmws.AddComputerAssociationByID(Convert.ToInt32(p[0]), Convert.ToInt32(p[1]), p[2]).ToString() }, "AddComputerAssociationByID");
				}
				if (arguments["AddComputerToCollection"] != null)
				{
					string[] p = arguments["AddComputerToCollection"].Split(';');
					Output(new string[] { sccmws.AddComputerToCollection(p[0], p[1], p[2], p[3]).ToString() }, "AddComputerToCollection");
				}
				if (arguments["AddComputerToCollectionByID"] != null)
				{
					string[] p = arguments["AddComputerToCollectionByID"].Split(';');
					// Convert.ToInt32 parses with the current culture and allows surrounding
					// whitespace and a leading sign. So " 42" and "+42" both give 42, while "4.0"
					// or "42a" throw FormatException.
					Output(new string[] { sccmws.AddComputerToCollectionByID(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "AddComputerToCollectionByID");
				}
				if (arguments["ApproveClient"] != null)
				{
					string[] p = arguments["ApproveClient"].Split(';');
					Output(new string[] { sccmws.ApproveClient(p[0], p[1]).ToString() }, "ApproveClient");
				}
				if (arguments["ApproveClients"] != null)
				{
					string[] p = arguments["ApproveClients"].Split(';');
					Output(new string[] { sccmws.ApproveClients(p[0], p[1]).ToString() }, "ApproveClients");
				}
				if (arguments["ClearLastPXEAdvertisementForCollection"] != null)
				{
					string[] p = arguments["ClearLastPXEAdvertisementForCollection"].Split(';');
					Output(new string[] { sccmws.ClearLastPXEAdvertisementForCollection(p[0], p[1]).ToString() }, "ClearLastPXEAdvertisementForCollection");
				}
				if (arguments["ClearLastPXEAdvertisementForComputer"] != null)
				{
					string[] p = arguments["ClearLastPXEAdvertisementForComputer"].Split(';');
					Output(new string[] { sccmws.ClearLastPXEAdvertisementForComputer(p[0], p[1], p[2]).ToString() }, "ClearLastPXEAdvertisementForComputer");
				}
				if (arguments["ClearLastPXEAdvertisementForComputerByID"] != null)
				{
					string[] p = arguments["ClearLastPXEAdvertisementForComputerByID"].Split(';');
					// This ID form takes two parts with a numeric first part, where the name-based
					// form above takes three text parts.
					Output(new string[] { sccmws.ClearLastPXEAdvertisementForComputerByID(Convert.ToInt32(p[0]), p[1]).ToString() }, "ClearLastPXEAdvertisementForComputerByID");
				}
				if (arguments["DeleteComputerAssociation"] != null)
				{
					string[] p = arguments["DeleteComputerAssociation"].Split(';');
					// DeleteComputerAssociation takes the same five text parts as
					// AddComputerAssociation, so a value shaped for one is shaped for the other.
					Output(new string[] { sccmws.DeleteComputerAssociation(p[0], p[1], p[2], p[3], p[4]).ToString() }, "DeleteComputerAssociation");
				}
				if (arguments["DeleteComputerAssociationByID"] != null)
				{
					string[] p = arguments["DeleteComputerAssociationByID"].Split(';');
					// Same int, int, text shape as AddComputerAssociationByID: "10;20;X" passes
					// 10, 20 and "X".
					Output(new string[] { sccmws.DeleteComputerAssociationByID(Convert.ToInt32(p[0]), Convert.ToInt32(p[1]), p[2]).ToString() }, "DeleteComputerAssociationByID");
				}
				if (arguments["GetAdvertisementsFiltered"] != null)
				{
					string[] p = arguments["GetAdvertisementsFiltered"].Split(';');
					// The filtered calls here take three parts and return arrays. "x;;z" passes an
					// empty string as the middle part, not null.
					Output(sccmws.GetAdvertisementsFiltered(p[0], p[1], p[2]), "GetAdvertisementsFiltered");
				}
				if (arguments["GetAssignedSiteByIP"] != null)
				{
					string[] p = arguments["GetAssignedSiteByIP"].Split(';');
					Output(new string[] { sccmws.GetAssignedSiteByIP(p[0], p[1]) }, "GetAssignedSiteByIP");
				}
				if (arguments["GetCollectionMembers"] != null)
				{
					string[] p = arguments["GetCollectionMembers"].Split(';');
					Output(sccmws.GetCollectionMembers(p[0], p[1]), "GetCollectionMembers");
				}
				if (arguments["GetCollectionsFiltered"] != null)
				{
					string[] p = arguments["GetCollectionsFiltered"].Split(';');
					Output(sccmws.GetCollectionsFiltered(p[0], p[1], p[2]), "GetCollectionsFiltered");
				}
				if (arguments["GetComputerName"] != null)
				{
					string[] p = arguments["GetComputerName"].Split(';');
					Output(new string[] { sccmws.GetComputerName(p[0], p[1], p[2]) }, "GetComputerName");
				}
				if (arguments["GetComputerNameByID"] != null)
				{
					string[] p = arguments["GetComputerNameByID"].Split(';');
					// Unlike the other ByID calls, this one keeps its first part as a string, so
					// non-numeric text reaches the service without a FormatException.
					Output(new string[] { sccmws.GetComputerNameByID(p[0], p[1]) }, "GetComputerNameByID");
				}
				if (arguments["GetOSDAdvertisementsFiltered"] != null)
				{
					string[] p = arguments["GetOSDAdvertisementsFiltered"].Split(';');
					Output(sccmws.GetOSDAdvertisementsFiltered(p[0], p[1], p[2]), "GetOSDAdvertisementsFiltered");
				}
				if (arguments["GetOSDAvertisements"] != null)
				{
					Output(sccmws.GetOSDAvertisements(arguments["GetOSDAvertisements"]), "GetOSDAvertisements");
				}
				if (arguments["GetOSDCollections"] != null)
				{
					Output(sccmws.GetOSDCollections(arguments["GetOSDCollections"]), "GetOSDCollections");
				}
				if (arguments["GetOSDCollectionsFiltered"] != null)
				{
					string[] p = arguments["GetOSDCollectionsFiltered"].Split(';');
					Output(sccmws.GetOSDCollectionsFiltered(p[0], p[1], p[2]), "GetOSDCollectionsFiltered");
				}
				if (arguments["GetOSDTaskSequences"] != null)
				{
					Output(sccmws.GetOSDTaskSequences(arguments["GetOSDTaskSequences"]), "GetOSDTaskSequences");
				}
				if (arguments["GetOSDTaskSequencesFiltered"] != null)
				{
					string[] p = arguments["GetOSDTaskSequencesFiltered"].Split(';');
					Output(sccmws.GetOSDTaskSequencesFiltered(p[0], p[1], p[2]), "GetOSDTaskSequencesFiltered");
				}
				if (arguments["GetResourceID"] != null)
				{
					string[] p = arguments["GetResourceID"].Split(';');
					Output(new string[] { sccmws.GetResourceID(p[0], p[1], p[2]).ToString() }, "GetResourceID");
				}
				if (arguments["GetTaskSequencePackages"] != null)
				{
					Output(sccmws.GetTaskSequencePackages(arguments["GetTaskSequencePackages"]), "GetTaskSequencePackages");
				}
				if (arguments["GetTaskSequenceReferencesStatus"] != null)
				{
					string[] p = arguments["GetTaskSequenceReferencesStatus"].Split(';');
					// GetTaskSequenceReferencesStatus takes two parts and returns an array,
					// printed one line per element.
					Output(sccmws.GetTaskSequenceReferencesStatus(p[0], p[1]), "GetTaskSequenceReferencesStatus");
				}
				if (arguments["GetTaskSequences"] != null)
				{
					Output(sccmws.GetTaskSequences(arguments["GetTaskSequences"]), "GetTaskSequences");
				}
				if (arguments["GetTaskSequencesFiltered"] != null)
				{
					string[] p = arguments["GetTaskSequencesFiltered"].Split(';');
					Output(sccmws.GetTaskSequencesFiltered(p[0], p[1], p[2]), "GetTaskSequencesFiltered");
				}
				if (arguments["HasAdvertisement"] != null)
				{
					string[] p = arguments["HasAdvertisement"].Split(';');
					Output(new string[] { sccmws.HasAdvertisement(p[0], p[1], p[2], p[3]).ToString() }, "HasAdvertisement");
				}
				if (arguments["HasOSDAdvertisement"] != null)
				{
					string[] p = arguments["HasOSDAdvertisement"].Split(';');
					Output(new string[] { sccmws.HasOSDAdvertisement(p[0], p[1], p[2]).ToString() }, "HasOSDAdvertisement");
				}
				if (arguments["HasOSDAdvertisementByCollectionID"] != null)
				{
					string[] p = arguments["HasOSDAdvertisementByCollectionID"].Split(';');
					Output(new string[] { sccmws.HasOSDAdvertisementByCollectionID(p[0], p[1], p[2], p[3]).ToString() }, "HasOSDAdvertisementByCollectionID");
				}
				if (arguments["HasOSDAdvertisementByID"] != null)
				{
					string[] p = arguments["HasOSDAdvertisementByID"].Split(';');
					// Only the first of the two parts is converted: "99;X" passes 99 and "X".
					Output(new string[] { sccmws.HasOSDAdvertisementByID(Convert.ToInt32(p[0]), p[1]).ToString() }, "HasOSDAdvertisementByID");
				}
				if (arguments["IsComputerKnown"] != null)
				{
					string[] p = arguments["IsComputerKnown"].Split(';');
					Output(new string[] { sccmws.IsComputerKnown(p[0], p[1], p[2]).ToString() }, "IsComputerKnown");
				}
				if (arguments["RefreshCollection"] != null)
				{
					// Convert.ToBoolean also trims surrounding whitespace, so " true " is read as
					// True. The flag is the second of the three parts.
					string[] p = arguments["RefreshCollection"].Split(';');
					// Convert.ToBoolean accepts "True" or "False" in any letter case. Any other
					// text, including "1" or "yes", throws FormatException.
					Output(new string[] { sccmws.RefreshCollection(p[0], Convert.ToBoolean(p[1]), p[2]).ToString() }, "RefreshCollection");
				}
				if (arguments["RemoveComputerFromCollection"] != null)
				{
					string[] p = arguments["RemoveComputerFromCollection"].Split(';');
					Output(new string[] { sccmws.RemoveComputerFromCollection(p[0], p[1], p[2], p[3]).ToString() }, "RemoveComputerFromCollection");
				}
				if (arguments["RemoveComputerFromCollectionByID"] != null)
				{
					string[] p = arguments["RemoveComputerFromCollectionByID"].Split(';');
					// This mirrors AddComputerToCollectionByID: a numeric first part, then two
					// text parts.
					Output(new string[] { sccmws.RemoveComputerFromCollectionByID(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "RemoveComputerFromCollectionByID");
				}
				if (arguments["SearchComputerByName"] != null)
				{
					string[] p = arguments["SearchComputerByName"].Split(';');
					Output(sccmws.SearchComputerByName(p[0], p[1]), "SearchComputerByName");
				}

				// MDT database web service
				if (arguments["AddAdministratorToObject"] != null)
				{
					string[] p = arguments["AddAdministratorToObject"].Split(';');
					// MDT object calls such as this take an int first part, so "7;X;Y" passes 7,
					// "X" and "Y". A non-numeric first part throws before the call is made.
					Output(new string[] { mdtws.AddAdministratorToObject(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "AddAdministratorToObject");
				}
				if (arguments["AddApplicationToObject"] != null)
				{
					string[] p = arguments["AddApplicationToObject"].Split(';');
					Output(new string[] { mdtws.AddApplicationToObject(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "AddApplicationToObject");
				}
				// The five-part form goes here; a value with fewer parts goes to the service
				// section's AddComputer.
				if (arguments["AddComputer"] != null && arguments["AddComputer"].Split(';').Length >= 5)
				{
					string[] p = arguments["AddComputer"].Split(';');
					// Parts after the fifth are ignored, so "A;B;C;D;E;F" calls with A to E and
					// drops F.
					Output(new string[] { mdtws.AddComputer(p[0], p[1], p[2], p[3], p[4]).ToString() }, "AddComputer");
				}
				if (arguments["AddDefaultGateway"] != null)
				{
					string[] p = arguments["AddDefaultGateway"].Split(';');
					// AddDefaultGateway splits its value and converts the first part, while
					// DeleteDefaultGateway below passes its whole value as one string, so the two
					// switches expect differently shaped values.
					Output(new string[] { mdtws.AddDefaultGateway(Convert.ToInt32(p[0]), p[1]).ToString() }, "AddDefaultGateway");
				}
				if (arguments["AddDefaultSettings"] != null)
				{
					string[] p = arguments["AddDefaultSettings"].Split(';');
					Output(new string[] { mdtws.AddDefaultSettings(Convert.ToInt32(p[0]), p[1]).ToString() }, "AddDefaultSettings");
				}
				if (arguments["AddLocation"] != null)
				{
					Output(new string[] { mdtws.AddLocation(arguments["AddLocation"]).ToString() }, "AddLocation");
				}
				if (arguments["AddMakeModel"] != null)
				{
					string[] p = arguments["AddMakeModel"].Split(';');
					Output(new string[] { mdtws.AddMakeModel(p[0], p[1]).ToString() }, "AddMakeModel");
				}
				if (arguments["AddPackage"] != null)
				{
					Output(new string[] { mdtws.AddPackage(arguments["AddPackage"]).ToString() }, "AddPackage");
				}
				if (arguments["AddPackageMapping"] != null)
				{
					string[] p = arguments["AddPackageMapping"].Split(';');
					Output(new string[] { mdtws.AddPackageMapping(p[0], p[1]).ToString() }, "AddPackageMapping");
				}
				if (arguments["AddPackageToObject"] != null)
				{
					string[] p = arguments["AddPackageToObject"].Split(';');
					Output(new string[] { mdtws.AddPackageToObject(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "AddPackageToObject");
				}
				if (arguments["AddPackageToObjectByID"] != null)
				{
					string[] p = arguments["AddPackageToObjectByID"].Split(';');
					// Both the first and third parts are converted: "3;X;17" gives 3, "X" and 17,
					// and the middle part stays text.
					Output(new string[] { mdtws.AddPackageToObjectByID(Convert.ToInt32(p[0]), p[1], Convert.ToInt32(p[2])).ToString() }, "AddPackageToObjectByID");
				}
				if (arguments["AddRole"] != null)
				{
					Output(new string[] { mdtws.AddRole(arguments["AddRole"]).ToString() }, "AddRole");
				}
				if (arguments["AddRoleMapping"] != null)
				{
					string[] p = arguments["AddRoleMapping"].Split(';');
					// AddRoleMapping takes an int and then text, so "5;X" passes 5 and "X";
					// DeleteRoleMapping further down takes the same shape.
					Output(new string[] { mdtws.AddRoleMapping(Convert.ToInt32(p[0]), p[1]).ToString() }, "AddRoleMapping");
				}
				if (arguments["AddRoleToObject"] != null)
				{
					string[] p = arguments["AddRoleToObject"].Split(';');
					Output(new string[] { mdtws.AddRoleToObject(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "AddRoleToObject");
				}
				if (arguments["AddRoleToObjectByID"] != null)
				{
					string[] p = arguments["AddRoleToObjectByID"].Split(';');
					Output(new string[] { mdtws.AddRoleToObjectByID(Convert.ToInt32(p[0]), p[1], Convert.ToInt32(p[2])).ToString() }, "AddRoleToObjectByID");
				}
				if (arguments["AddSCCMTaskSequence"] != null)
				{
					string[] p = arguments["AddSCCMTaskSequence"].Split(';');
					// The sixth part goes through Convert.ToBoolean, so it must read "True" or
					// "False".
					Output(new string[] { mdtws.AddSCCMTaskSequence(p[0], p[1], p[2], p[3], p[4], Convert.ToBoolean(p[5])).ToString() }, "AddSCCMTaskSequence");
				}
				if (arguments["DeleteAdministratorFromObject"] != null)
				{
					string[] p = arguments["DeleteAdministratorFromObject"].Split(';');
					Output(new string[] { mdtws.DeleteAdministratorFromObject(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "DeleteAdministratorFromObject");
				}
				if (arguments["DeleteAllAdministratorsFromObject"] != null)
				{
					string[] p = arguments["DeleteAllAdministratorsFromObject"].Split(';');
					Output(new string[] { mdtws.DeleteAllAdministratorsFromObject(Convert.ToInt32(p[0]), p[1]).ToString() }, "DeleteAllAdministratorsFromObject");
				}
				if (arguments["DeleteAllApplicationsFromObject"] != null)
				{
					string[] p = arguments["DeleteAllApplicationsFromObject"].Split(';');
					Output(new string[] { mdtws.DeleteAllApplicationsFromObject(Convert.ToInt32(p[0]), p[1]).ToString() }, "DeleteAllApplicationsFromObject");
				}
				if (arguments["DeleteAllPackageMappings"] != null)
				{
					// Unlike DeleteAllRoleMappings, which converts its value to int, this passes
					// the whole value as text.
					Output(new string[] { mdtws.DeleteAllPackageMappings(arguments["DeleteAllPackageMappings"]).ToString() }, "DeleteAllPackageMappings");
				}
				if (arguments["DeleteAllPackagesFromObject"] != null)
				{
					string[] p = arguments["DeleteAllPackagesFromObject"].Split(';');
					Output(new string[] { mdtws.DeleteAllPackagesFromObject(Convert.ToInt32(p[0]), p[1]).ToString() }, "DeleteAllPackagesFromObject");
				}
				if (arguments["DeleteAllRoleMappings"] != null)
				{
					// The whole value is converted as one number, so "5;x" fails here instead of
					// being split.
					Output(new string[] { mdtws.DeleteAllRoleMappings(Convert.ToInt32(arguments["DeleteAllRoleMappings"])).ToString() }, "DeleteAllRoleMappings");
				}
				if (arguments["DeleteAllRolesFromObject"] != null)
				{
					string[] p = arguments["DeleteAllRolesFromObject"].Split(';');
					Output(new string[] { mdtws.DeleteAllRolesFromObject(Convert.ToInt32(p[0]), p[1]).ToString() }, "DeleteAllRolesFromObject");
				}
				if (arguments["DeleteApplicationFromObject"] != null)
				{
					string[] p = arguments["DeleteApplicationFromObject"].Split(';');
					Output(new string[] { mdtws.DeleteApplicationFromObject(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "DeleteApplicationFromObject");
				}
				if (arguments["DeleteDefaultGateway"] != null)
				{
					Output(new string[] { mdtws.DeleteDefaultGateway(arguments["DeleteDefaultGateway"]).ToString() }, "DeleteDefaultGateway");
				}
				if (arguments["DeleteLocation"] != null)
				{
					Output(new string[] { mdtws.DeleteLocation(arguments["DeleteLocation"]).ToString() }, "DeleteLocation");
				}
				if (arguments["DeleteLocationByID"] != null)
				{
					// The whole value must be a number: "12" calls DeleteLocationByID(12), while
					// "12;x" throws FormatException.
					Output(new string[] { mdtws.DeleteLocationByID(Convert.ToInt32(arguments["DeleteLocationByID"])).ToString() }, "DeleteLocationByID");
				}
				if (arguments["DeleteMakeModel"] != null)
				{
					string[] p = arguments["DeleteMakeModel"].Split(';');
					// DeleteMakeModel takes the same two text parts as AddMakeModel and
					// GetMakeModelID.
					Output(new string[] { mdtws.DeleteMakeModel(p[0], p[1]).ToString() }, "DeleteMakeModel");
				}
				if (arguments["DeleteMakeModelByID"] != null)
				{
					Output(new string[] { mdtws.DeleteMakeModelByID(Convert.ToInt32(arguments["DeleteMakeModelByID"])).ToString() }, "DeleteMakeModelByID");
				}
				if (arguments["DeletePackage"] != null)
				{
					Output(new string[] { mdtws.DeletePackage(arguments["DeletePackage"]).ToString() }, "DeletePackage");
				}
				if (arguments["DeletePackageByID"] != null)
				{
					Output(new string[] { mdtws.DeletePackageByID(Convert.ToInt32(arguments["DeletePackageByID"])).ToString() }, "DeletePackageByID");
				}
				if (arguments["DeletePackageFromObject"] != null)
				{
					string[] p = arguments["DeletePackageFromObject"].Split(';');
					Output(new string[] { mdtws.DeletePackageFromObject(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "DeletePackageFromObject");
				}
				if (arguments["DeletePackageFromObjectByID"] != null)
				{
					string[] p = arguments["DeletePackageFromObjectByID"].Split(';');
					// As in AddPackageToObjectByID, the first and third parts are numbers and the
					// middle part is text.
					Output(new string[] { mdtws.DeletePackageFromObjectByID(Convert.ToInt32(p[0]), p[1], Convert.ToInt32(p[2])).ToString() }, "DeletePackageFromObjectByID");
				}
				if (arguments["DeletePackageMapping"] != null)
				{
					string[] p = arguments["DeletePackageMapping"].Split(';');
					Output(new string[] { mdtws.DeletePackageMapping(p[0], p[1]).ToString() }, "DeletePackageMapping");
				}
				if (arguments["DeleteRole"] != null)
				{
					Output(new string[] { mdtws.DeleteRole(arguments["DeleteRole"]).ToString() }, "DeleteRole");
				}
				if (arguments["DeleteRoleByID"] != null)
				{
					Output(new string[] { mdtws.DeleteRoleByID(Convert.ToInt32(arguments["DeleteRoleByID"])).ToString() }, "DeleteRoleByID");
				}
				if (arguments["DeleteRoleFromObject"] != null)
				{
					string[] p = arguments["DeleteRoleFromObject"].Split(';');
					Output(new string[] { mdtws.DeleteRoleFromObject(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "DeleteRoleFromObject");
				}
				if (arguments["DeleteRoleFromObjectByID"] != null)
				{
					string[] p = arguments["DeleteRoleFromObjectByID"].Split(';');
					Output(new string[] { mdtws.DeleteRoleFromObjectByID(Convert.ToInt32(p[0]), p[1], Convert.ToInt32(p[2])).ToString() }, "DeleteRoleFromObjectByID");
				}
				if (arguments["DeleteRoleMapping"] != null)
				{
					string[] p = arguments["DeleteRoleMapping"].Split(';');
					Output(new string[] { mdtws.DeleteRoleMapping(Convert.ToInt32(p[0]), p[1]).ToString() }, "DeleteRoleMapping");
				}
				if (arguments["DeleteSCCMTaskSequence"] != null)
				{
					Output(new string[] { mdtws.DeleteSCCMTaskSequence(Convert.ToInt32(arguments["DeleteSCCMTaskSequence"])).ToString() }, "DeleteSCCMTaskSequence");
				}
				if (arguments["DeleteSettingsFromObject"] != null)
				{
					string[] p = arguments["DeleteSettingsFromObject"].Split(';');
					Output(new string[] { mdtws.DeleteSettingsFromObject(Convert.ToInt32(p[0]), p[1]).ToString() }, "DeleteSettingsFromObject");
				}
				if (arguments["GetAdministrators"] != null)
				{
					// GetAdministrators takes no argument; the value after the switch is never
					// read.
					Output(mdtws.GetAdministrators(), "GetAdministrators");
				}
				if (arguments["GetAllSCCMTaskSequences"] != null)
				{
					// This single string result is wrapped in a one-element array so Output can
					// treat it like the array results.
					Output(new string[] { mdtws.GetAllSCCMTaskSequences() }, "GetAllSCCMTaskSequences");
				}
				if (arguments["GetAssignedSCCMTaskSequences"] != null)
				{
					Output(mdtws.GetAssignedSCCMTaskSequences(arguments["GetAssignedSCCMTaskSequences"]), "GetAssignedSCCMTaskSequences");
				}
				if (arguments["GetComputer"] != null)
				{
					// A ComputerIdentity is not a string array, so it goes to CompIdentOutput
					// instead of Output.
					CompIdentOutput(mdtws.GetComputer(Convert.ToInt32(arguments["GetComputer"])), "GetComputer");
				}
				if (arguments["GetComputerID"] != null)
				{
					string[] p = arguments["GetComputerID"].Split(';');
					// GetComputerID needs four parts, all passed as text, and its result goes
					// through ToString.
					Output(new string[] { mdtws.GetComputerID(p[0], p[1], p[2], p[3]).ToString() }, "GetComputerID");
				}
				if (arguments["GetComputerRoles"] != null)
				{
					string[] p = arguments["GetComputerRoles"].Split(';');
					// GetComputerRoles takes the same four parts as GetComputerID but returns an
					// array, printed one item per line.
					Output(mdtws.GetComputerRoles(p[0], p[1], p[2], p[3]), "GetComputerRoles");
				}
				if (arguments["GetComputers"] != null)
				{
					// Each identity prints as its own ';'-joined line. An empty array prints
					// nothing at all for this switch, not even usage, and a null array throws
					// NullReferenceException into the catch.
					foreach (MDTWebServiceMDT.ComputerIdentity c in mdtws.GetComputers()) CompIdentOutput(c, "GetComputers");
				}
				if (arguments["GetCustomSetting"] != null)
				{
					string[] p = arguments["GetCustomSetting"].Split(';');
					// GetCustomSetting takes an int and then two strings, so "4;A;B" passes 4, "A"
					// and "B". Its string result skips ToString.
					Output(new string[] { mdtws.GetCustomSetting(Convert.ToInt32(p[0]), p[1], p[2]) }, "GetCustomSetting");
				}
				if (arguments["GetDefaultGateways"] != null)
				{
					Output(mdtws.GetDefaultGateways(), "GetDefaultGateways");
				}
				if (arguments["GetDefaultGatewaysForLocation"] != null)
				{
					// The whole value is converted to int, and the returned array prints one line
					// per element.
					Output(mdtws.GetDefaultGatewaysForLocation(Convert.ToInt32(arguments["GetDefaultGatewaysForLocation"])), "GetDefaultGatewaysForLocation");
				}
				if (arguments["GetLocation"] != null)
				{
					// The ID form converts the whole value to int, while GetLocationID below takes
					// the value as text.
					Output(new string[] { mdtws.GetLocation(Convert.ToInt32(arguments["GetLocation"])).ToString() }, "GetLocation");
				}
				if (arguments["GetLocationID"] != null)
				{
					Output(new string[] { mdtws.GetLocationID(arguments["GetLocationID"]).ToString() }, "GetLocationID");
				}
				if (arguments["GetLocations"] != null)
				{
					Output(mdtws.GetLocations(), "GetLocations");
				}
				if (arguments["GetMakeModel"] != null)
				{
					Output(new string[] { mdtws.GetMakeModel(Convert.ToInt32(arguments["GetMakeModel"])).ToString() }, "GetMakeModel");
				}
				if (arguments["GetMakeModelID"] != null)
				{
					string[] p = arguments["GetMakeModelID"].Split(';');
					Output(new string[] { mdtws.GetMakeModelID(p[0], p[1]).ToString() }, "GetMakeModelID");
				}
				if (arguments["GetMakeModels"] != null)
				{
					Output(mdtws.GetMakeModels(), "GetMakeModels");
				}
				if (arguments["GetPackage"] != null)
				{
					Output(new string[] { mdtws.GetPackage(Convert.ToInt32(arguments["GetPackage"])).ToString() }, "GetPackage");
				}
				if (arguments["GetPackageID"] != null)
				{
					Output(new string[] { mdtws.GetPackageID(arguments["GetPackageID"]).ToString() }, "GetPackageID");
				}
				if (arguments["GetPackages"] != null)
				{
					Output(mdtws.GetPackages(), "GetPackages");
				}
				if (arguments["GetRole"] != null)
				{
					Output(new string[] { mdtws.GetRole(Convert.ToInt32(arguments["GetRole"])).ToString() }, "GetRole");
				}
				if (arguments["GetRoleID"] != null)
				{
					Output(new string[] { mdtws.GetRoleID(arguments["GetRoleID"]).ToString() }, "GetRoleID");
				}
				if (arguments["GetRoleMappings"] != null)
				{
					Output(mdtws.GetRoleMappings(), "GetRoleMappings");
				}
				if (arguments["GetRoleMappingsForRole"] != null)
				{
					// The whole value is converted to int, and the returned array prints one line
					// per element.
					Output(mdtws.GetRoleMappingsForRole(Convert.ToInt32(arguments["GetRoleMappingsForRole"])), "GetRoleMappingsForRole");
				}
				if (arguments["GetRoles"] != null)
				{
					Output(mdtws.GetRoles(), "GetRoles");
				}
				if (arguments["GetSCCMTaskSequence"] != null)
				{
					Output(new string[] { mdtws.GetSCCMTaskSequence(Convert.ToInt32(arguments["GetSCCMTaskSequence"])).ToString() }, "GetSCCMTaskSequence");
				}
				if (arguments["GetSCCMTaskSequences"] != null)
				{
					Output(mdtws.GetSCCMTaskSequences(), "GetSCCMTaskSequences");
				}
				if (arguments["GetSetting"] != null)
				{
					string[] p = arguments["GetSetting"].Split(';');
					// GetSetting has the same int, text, text shape as GetCustomSetting, and its
					// string result is also passed without ToString.
					Output(new string[] { mdtws.GetSetting(Convert.ToInt32(p[0]), p[1], p[2]) }, "GetSetting");
				}
				if (arguments["SearchComputerID"] != null)
				{
					Output(new string[] { mdtws.SearchComputerID(arguments["SearchComputerID"]).ToString() }, "SearchComputerID");
				}
				if (arguments["SetCustomSetting"] != null)
				{
					string[] p = arguments["SetCustomSetting"].Split(';');
					// Four parts: an int, then three strings. A ';' inside the last one cuts it
					// short, so "1;A;B;C;D" passes "C" and drops "D".
					Output(new string[] { mdtws.SetCustomSetting(Convert.ToInt32(p[0]), p[1], p[2], p[3]) }, "SetCustomSetting");
				}
				if (arguments["SetSetting"] != null)
				{
					string[] p = arguments["SetSetting"].Split(';');
					Output(new string[] { mdtws.SetSetting(Convert.ToInt32(p[0]), p[1], p[2], p[3]) }, "SetSetting");
				}
				if (arguments["UpdateComputer"] != null)
				{
					string[] p = arguments["UpdateComputer"].Split(';');
					// UpdateComputer takes five text parts, the same count as the MDT AddComputer
					// form.
					Output(new string[] { mdtws.UpdateComputer(p[0], p[1], p[2], p[3], p[4]).ToString() }, "UpdateComputer");
				}
				if (arguments["UpdateComputerByID"] != null)
				{
					string[] p = arguments["UpdateComputerByID"].Split(';');
					// This call reads six parts; the first must be numeric.
					Output(new string[] { mdtws.UpdateComputerByID(Convert.ToInt32(p[0]), p[1], p[2], p[3], p[4], p[5]).ToString() }, "UpdateComputerByID");
				}
				if (arguments["UpdateLocation"] != null)
				{
					string[] p = arguments["UpdateLocation"].Split(';');
					// UpdateLocation, UpdatePackage and UpdateRole share one shape: an int, then
					// one text part, as in "3;New name".
					Output(new string[] { mdtws.UpdateLocation(Convert.ToInt32(p[0]), p[1]).ToString() }, "UpdateLocation");
				}
				if (arguments["UpdateMakeModel"] != null)
				{
					string[] p = arguments["UpdateMakeModel"].Split(';');
					// UpdateMakeModel takes an int and then two text parts, so "3;A;B" passes 3,
					// "A" and "B".
					Output(new string[] { mdtws.UpdateMakeModel(Convert.ToInt32(p[0]), p[1], p[2]).ToString() }, "UpdateMakeModel");
				}
				if (arguments["UpdatePackage"] != null)
				{
					string[] p = arguments["UpdatePackage"].Split(';');
					Output(new string[] { mdtws.UpdatePackage(Convert.ToInt32(p[0]), p[1]).ToString() }, "UpdatePackage");
				}
				if (arguments["UpdateRole"] != null)
				{
					string[] p = arguments["UpdateRole"].Split(';');
					Output(new string[] { mdtws.UpdateRole(Convert.ToInt32(p[0]), p[1]) }, "UpdateRole");
				}
				if (arguments["UpdateSCCMTaskSequence"] != null)
				{
					string[] p = arguments["UpdateSCCMTaskSequence"].Split(';');
					// This call reads seven parts; the first is an int and the last a bool.
					Output(new string[] { mdtws.UpdateSCCMTaskSequence(Convert.ToInt32(p[0]), p[1], p[2], p[3], p[4], p[5], Convert.ToBoolean(p[6])).ToString() }, "UpdateSCCMTaskSequence");
				}
			}
			catch (Exception ex)
			{
				// The exception's ToString is printed, which includes its type and stack trace.
				// Main returns void, so the process still exits with code 0 unless the exit code
				// is set elsewhere.
				Console.WriteLine(ex);
			}
        }

		/// <summary>
		/// Output prints each element of the result on its own line. An empty-string element prints
		/// the method's usage in its place, so one array can mix real lines and usage text.
		/// </summary>
		static public void Output(Array sOutPut, string sArg)
		{

			// foreach casts each element to string. An array of any other element type throws
			// InvalidCastException, which Main's catch reports. A null element is not equal to ""
			// and prints as a blank line.
			foreach (string sOut in sOutPut)
			{
				// Only an exactly empty string counts as "no result"; whitespace is printed as is.
				if (sOut == "")
				{
					// Any failure during the usage lookup is swallowed here, so for that element
					// nothing at all is printed and the remaining elements still print.
					try
					{
						// A fresh proxy is built only to reflect over its type; no service call is
						// made with it.
						MDTWebServiceAD.ActiveDirectory adws = new MDTWebServiceAD.ActiveDirectory();
						// GetMethod looks up a public method by the exact switch name, which is
						// why each call passes its own name as sArg. A name the type lacks leaves
						// mi null, and the next line then throws into the empty catch.
						MethodInfo mi = adws.GetType().GetMethod(sArg);
						// Passing false reads only attributes declared on this method, not ones
						// inherited from a base method.
						DescriptionAttribute[] d = (DescriptionAttribute[])mi.GetCustomAttributes(typeof(DescriptionAttribute), false);
						// The cast holds because GetCustomAttributes with a type argument returns
						// an array of that attribute type; d is empty, not null, when no
						// Description is declared.
						if (d.Length > 0)
						{
							// Only the first Description attribute is printed.
							Console.WriteLine(d[0].Description);
						}
						else
						{
							// For a method returning bool with two string parameters, the line
							// after this header reads "Boolean MoveComputerToOU(System.String,
							// System.String)".
							Console.WriteLine("Syntax for " + sArg + " should be:");
							// Without a description, MethodInfo.ToString prints the return type,
							// name and parameter types, which shows the count and order of ';'
							// parts to pass.
							Console.WriteLine(mi.ToString());
						}

					}
					catch
					{
					}
				}
				else
				{
					// Non-empty elements, including whitespace-only ones, print unchanged; an
					// element that contains line breaks spans several console lines.
					Console.WriteLine(sOut);
				}
			}
		}

		/// <summary>
		/// CompIdentOutput prints one ComputerIdentity as a single ';'-joined line, with a usage
		/// fallback that uses the same lookup as Output.
		/// </summary>
		static public void CompIdentOutput(MDTWebServiceMDT.ComputerIdentity sOutPut, string sArg)
		{
            // A null identity throws NullReferenceException here, which Main's catch reports.
            int sID = sOutPut.ID;
			if (sID.ToString() == "")
			{
				try
				{
					// This repeats Output's usage lookup line for line, so a change to one should
					// be mirrored in the other.
					MDTWebServiceAD.ActiveDirectory adws = new MDTWebServiceAD.ActiveDirectory();
					MethodInfo mi = adws.GetType().GetMethod(sArg);
					DescriptionAttribute[] d = (DescriptionAttribute[])mi.GetCustomAttributes(typeof(DescriptionAttribute), false);
					if (d.Length > 0)
					{
						Console.WriteLine(d[0].Description);
					}
					else
					{
						Console.WriteLine("Syntax for " + sArg + " should be:");
						Console.WriteLine(mi.ToString());
					}

				}
				catch
				{
				}
			}
			else
			{
                // Fields print in a fixed order:
                // AssetTag;Description;ID;MacAddress;SerialNumber;UUID. An ID of 12 with all other
                // fields empty prints ";;12;;;". Scripts that split this line depend on that
                // order.
                Console.WriteLine(sOutPut.AssetTag + ";" + sOutPut.Description + ";" + sOutPut.ID + ";" + sOutPut.MacAddress + ";" + sOutPut.SerialNumber + ";" + sOutPut.UUID);
			}
		}
    }
}

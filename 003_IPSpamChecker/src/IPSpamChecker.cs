/*
 * Checks an IP address against DNS blacklist zones held in a DataSet table named Query, read at
 * construction from either an embedded default XML list or an XML file. The instance CheckForSpam
 * walks the rows in order and asks DnsCheckHelper about each zone. The first BLOCK ends the walk,
 * and an exception ends it with ERR and stores the exception in LastError. The static overload
 * checks a single zone without an instance and returns the exception through its out parameter.
 */
using System;
using System.Net;
using System.Data;
using Bdev.Net.Dns;
using System.IO;

namespace IPSpamChecker
{
    public enum CheckResult
    {
        OK,
        BLOCK,
        ERR
    }

    public class IPSpamChecker
    {
        /// <summary>
        /// Each Query element becomes a row of the Query table, and its value attribute becomes the
        /// zone column read by CheckForSpam.
        /// </summary>
        private const string defaultBlackListDatabase = "<?xml version=\"1.0\" encoding=\"utf-8\" ?>\n\r <BLQueries><Query Description =\"Spamcop\" value=\".bl.spamcop.net\" /><Query Description=\"Sorbs Net\" value=\".dnsbl.sorbs.net\" /><Query Description=\"NjaBL\" value=\".combined.njabl.org\" /><Query Description=\"Surriel\" value=\".psbl.surriel.com\" /><Query Description=\"TqmCube\" value=\".dnsbl.tqmcube.com\" /></BLQueries>";
        private IPAddress m_DnsServerAddress;
        private DataSet m_dsBlackListDatabases = new DataSet();
        /// <summary>
        /// Only written on failure, so a later successful check leaves an earlier exception in
        /// place.
        /// </summary>
        private Exception m_LastError;

        public Exception LastError
        {
            get { return m_LastError; }
            set { m_LastError = value; }
        }

        public IPSpamChecker(IPAddress dnsServer)
        {
            m_DnsServerAddress = dnsServer;
            System.IO.StringReader stringReader = new StringReader(defaultBlackListDatabase);
            m_dsBlackListDatabases.ReadXml(stringReader);
        }

        public IPSpamChecker(string SpamQueriesPath, IPAddress dnsServer)
        {
            m_DnsServerAddress = dnsServer;
            m_dsBlackListDatabases.ReadXml(SpamQueriesPath);
        }

        public CheckResult CheckForSpam(IPAddress IpAddress)
        {
            using (DataView dv = new DataView(m_dsBlackListDatabases.Tables["Query"]))
            {
                foreach (DataRowView row in dv)
                {
                    try
                    {
                        // Zones are tried in table order, one DNS query per row, until a BLOCK or
                        // an exception.
                        CheckResult result = DnsCheckHelper.SpamCheck(m_DnsServerAddress, IpAddress, row["value"].ToString());
                        if (result == CheckResult.BLOCK)
                            return CheckResult.BLOCK;
                    }
                    catch (Exception ex)
                    {
                        m_LastError = ex;
                        // Zones after the failing one are not checked.
                        return CheckResult.ERR;
                    }
                }
            }
            // Reached only when no zone gave an answer.
            return CheckResult.OK;
        }

        /// <summary>
        /// On ERR, Error holds the exception that the lookup threw; otherwise it is null.
        /// </summary>
        public static CheckResult CheckForSpam(IPAddress dnsServer, IPAddress IpAddress, string SpamDatabase, out Exception Error)
        {
            Error = null;
            try
            {                
                return DnsCheckHelper.SpamCheck(dnsServer, IpAddress, SpamDatabase);
            }
            catch (Exception ex)
            {
                Error = ex;
                return CheckResult.ERR;
            }
        }
    }
}

/*
 * Loads two client XML configuration files with XmlSerializer and answers lookups on them: a
 * document type for a data type and GLN, a party id and a server id for a GLN, and the base
 * directory. GetXmlElement must run first, otherwise the lookups work on default-constructed
 * objects. Every method swallows exceptions, so a missing file or entry shows up as an empty
 * string or a default object rather than as an error.
 */
namespace lanrinia.jallator.agent.batch.config
{
    using System;
    using System.Xml;
    using System.Xml.Serialization;

    using lanrinia.jallator.agent.batch.config.gc;

    public class SerializerConfig
    {
        private applDataConfig applData_ = new applDataConfig();

        public applDataConfig ApplData
        {
            get { return this.applData_; }
            set { this.applData_ = value; }
        }

        private clientBasicConfig clientBasic_ = new clientBasicConfig();

        public clientBasicConfig ClientBasic
        {
            get { return this.clientBasic_; }
            set { this.clientBasic_ = value; }
        }

        /// <summary>
        /// Both files are read from bizxClientHome plus the ConstantValue suffixes. If the second
        /// file fails, the first stays loaded, and on any failure each field keeps its earlier
        /// value.
        /// </summary>
        public void GetXmlElement(string bizxClientHome)
        {
            XmlReaderSettings rs = new XmlReaderSettings();

            try
            {
                XmlSerializer xr = new XmlSerializer(typeof(applDataConfig));
                using (XmlReader xmlReader = XmlReader.Create(bizxClientHome + ConstantValue.ApplDataConfigFile, rs))
                {
                    this.applData_ = (applDataConfig)xr.Deserialize(xmlReader);
                }

                xr = new XmlSerializer(typeof(clientBasicConfig));
                using (XmlReader xmlReader = XmlReader.Create(bizxClientHome + ConstantValue.ClientBasicConfigFile, rs))
                {
                    this.clientBasic_ = (clientBasicConfig)xr.Deserialize(xmlReader);
                }
            }
            catch (Exception)
            {
                
            }
        }


        /// <summary>
        /// Global data types are scanned first, then those of every party whose partyId equals gln,
        /// so a party entry overrides the global one. Within each scan the last match wins. An
        /// exception partway through returns whatever was found before it, and no match returns an
        /// empty string.
        /// </summary>
        public string GetDocumentType(string datatype, string gln)
        {
            string documenttype = "";
            try
            {
                foreach (applDataTypesDataType data in this.applData_.applDataTypes)
                {
                    if (data.id.Equals(datatype))
                    {
                        documenttype = data.documentType;
                    }
                }

                foreach (applPartiesParty party in this.applData_.applParties)
                {
                    if (party.partyId.Equals(gln))
                    {
                        foreach (applDataTypesDataType data in party.applDataTypes)
                        {
                            if (data.id.Equals(datatype))
                            {
                                documenttype = data.documentType;
                            }
                        }
                    }
                }
            }
            catch (Exception)
            {
                
            }
            return documenttype;
        }

        /// <summary>
        /// Maps a GLN to the party's own id. With duplicate partyIds the last one wins, and no
        /// match gives an empty string.
        /// </summary>
        public string GetPartyId(string gln)
        {
            string partyid = "";
            try
            {
                foreach (applPartiesParty party in this.applData_.applParties)
                {
                    if (party.partyId.Equals(gln))
                    {
                        partyid = party.id;
                    }
                }
            }
            catch (Exception)
            {
                
            }
            return partyid;
        }

        /// <summary>
        /// Does the same lookup as GetPartyId but returns the party's serverId.
        /// </summary>
        public string GetServerId(string gln)
        {
            string serverid = "";
            try
            {
                foreach (applPartiesParty party in this.applData_.applParties)
                {
                    if (party.partyId.Equals(gln))
                    {
                        serverid = party.serverId;
                    }
                }
            }
            catch (Exception)
            {
                
            }
            return serverid;
        }

        /// <summary>
        /// Returns the base directory from the client basic config, or an empty string only if
        /// reading it throws.
        /// </summary>
        public string GetBaseDirectory()
        {
            string baseDirectory = "";

            try
            {
                baseDirectory = this.clientBasic_.applBaseDirectory;
            }
            catch(Exception)
            {
                
            }
            return baseDirectory;
        }

    }
}

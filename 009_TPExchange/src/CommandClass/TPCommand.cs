using System;
using System.IO;
using Ionic.Zip;
using System.Xml.Serialization;
using System.Net;

namespace TPExchange.CommandClass
{
    public class TPCommand
    {
        public Version TPVersion { get; set; }   

        public TPCommand()
        {
            this.TPVersion = new Version();
        }

        public static TPCommand Load(string licPath)
        {
            
            licPath = string.Format("{0}\\{1}.zip", licPath, Misc.LicenseExprortName);

            TPCommand comList = new TPCommand();
            try {                

                //Смотрим, если архива нет - возвращаем пустой список лицензий.
                if(!File.Exists(licPath)){
                    return comList;
                }

                //Распаковываем в MemoryStream
                MemoryStream fileComListXml = new MemoryStream();
                using (ZipFile zip = ZipFile.Read(licPath)){
                    zip.Password = Misc.LicenseExprort;
                    zip[string.Format("{0}.xml", Misc.CommandName)].Extract(fileComListXml);
                }
                //Считываем содержимое файла(Назначаем указатель в начало потока)
                fileComListXml.Seek(0, SeekOrigin.Begin);
                XmlSerializer formatter = new XmlSerializer(typeof(TPCommand));
                comList = (TPCommand)formatter.Deserialize(fileComListXml);

                //Закрываем поток и сжатый файл.
                fileComListXml.Close();
            }
            catch (Exception ex) {
                throw ex;
            }

            return comList;
        }

        public static Boolean LoadWeb(string pathSaveFile, WebProxy webProxy = null)
        {

            try
            {
                string LicenseExprortLink = string.Format("{0}/{1}.zip", Misc.MirrorLink, Misc.LicenseExprortName);
                
                WebClient webClient = new WebClient();

                if (webProxy != null) {
                    webClient.Proxy = webProxy;
                }

                webClient.DownloadFile(LicenseExprortLink, pathSaveFile);

                return true;
            }
            catch (Exception ex) {
                throw ex;
            }

        } 
    }
}

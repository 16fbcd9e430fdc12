using System;
using System.IO;
using Ionic.Zip;
using System.Xml.Serialization;
using System.ComponentModel;
using System.Xml;
using System.Xml.Schema;
using System.Net;

namespace TPExchange
{
    public class Template
    {
        public String FileName { get; set; }
        public String Description { get; set; }



        public static BindingList<Template> Load(String tplPath)
        {
            BindingList<Template> tplList = new BindingList<Template>();
            try
            {
                //Формируем путь к файлу.
                String tplXmlFileName = string.Format("{0}\\{1}.xml", tplPath, Misc.TemplateListName);
                
                //Смотрим, если файла нет - возвращаем пустой список.
                if(!File.Exists(tplXmlFileName))
                {
                    return tplList;
                }

                FileStream fileTplListXml = new FileStream(tplXmlFileName, FileMode.Open);
                XmlSerializer formatter = new XmlSerializer(typeof(BindingList<Template>));
                tplList = (BindingList<Template>)formatter.Deserialize(fileTplListXml);                
                fileTplListXml.Close();
            }
            catch (Exception ex)
            {
                throw ex;
            }

            return tplList;
        }

        public static BindingList<Template> LoadWeb(WebProxy webProxy = null)
        {
            BindingList<Template> tplList;
            try
            {
                //Формируем ссылку на файл.
                String tplXmlLinkFile = string.Format(
                    "{0}/{1}.xml", Misc.MirrorLink, Misc.TemplateListName
                );

                WebClient webClient = new WebClient();

                if (webProxy != null)
                {
                    webClient.Proxy = webProxy;
                }


                MemoryStream fileTplListXml = new MemoryStream(webClient.DownloadData(tplXmlLinkFile));
                XmlTextReader xmlReader = new XmlTextReader(fileTplListXml);
                xmlReader.XmlResolver = null;
                XmlSerializer formatter = new XmlSerializer(typeof(BindingList<Template>));
                tplList = (BindingList<Template>)formatter.Deserialize(xmlReader);
            }
            catch (Exception ex)
            {
                throw ex;
            }

            return tplList;
        }
    
        public static void Save(BindingList<Template> tplList, String tplPath)
        {

            try
            {
                //Формируем ссылку на сохранения файла.
                String tplXmlFileName = string.Format("{0}\\{1}.xml", tplPath, Misc.TemplateListName);

                XmlWriter xmlWriter = new XmlTextWriter(tplXmlFileName, System.Text.Encoding.UTF8);

                XmlSerializer formatter = new XmlSerializer(typeof(BindingList<Template>));
                formatter.Serialize(xmlWriter, tplList);
                xmlWriter.Close();
            }
            catch (Exception ex)
            {
                throw ex;
            } 
        }
    }
}

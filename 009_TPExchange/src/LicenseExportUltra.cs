using System;
using System.IO;
using Ionic.Zip;
using System.Xml.Serialization;
using System.ComponentModel;
using TPExchange.CommandClass;


namespace TPExchange
{
    public class LicenseExportUltra
    {
        //Реализация класса лицензий Ultra версии.
        public string CompId { get; set; }
        public DateTime EndDate { get; set; }
        public string LicenseType { get; set; }

        //Проверка архива
        public static Boolean CheckArchive(string licPath)
        {
            //Формируем ссылку на архив.
            licPath = string.Format("{0}\\{1}.zip", licPath, Misc.LicenseExprortNameUltra);

            if (File.Exists(licPath)) {
                return true;
            }

            return false;
        }

        public static BindingList<LicenseExportUltra> Load(string licPath)
        {
            
            //Формируем ссылку на архив.
            licPath = string.Format("{0}\\{1}.zip", licPath, Misc.LicenseExprortNameUltra);

            BindingList<LicenseExportUltra> licList = new BindingList<LicenseExportUltra>();
            try {   
                     

                //Смотрим, если архива нет - возвращаем пустой список лицензий.
                if(!File.Exists(licPath)){
                    return licList;
                }

                //Распаковываем в MemoryStream
                MemoryStream fileLicListXml = new MemoryStream();
                using (ZipFile zip = ZipFile.Read(licPath)){
                    zip.Password = Misc.LicenseExprortUltra;
                    zip[string.Format("{0}.xml", Misc.LicenseExprortNameUltra)].Extract(fileLicListXml);
                }
                //Считываем содержимое файла(Назначаем указатель в начало потока)
                fileLicListXml.Seek(0, SeekOrigin.Begin);
                XmlSerializer formatter = new XmlSerializer(typeof(BindingList<LicenseExportUltra>));
                licList = (BindingList<LicenseExportUltra>)formatter.Deserialize(fileLicListXml);

                //Закрываем поток и сжатый файл.
                fileLicListXml.Close();
            }
            catch (Exception ex) {
                throw ex;
            }

            return licList;
        }

        public static void Save(BindingList<LicenseExportUltra> licList, TPCommand commandList, string savePath)
        {

            try {
                //Сериализуем наш лист лицензий и сохраняем в поток Memory.
                XmlSerializer formatterLic = new XmlSerializer(typeof(BindingList<LicenseExportUltra>));

                MemoryStream fileLicListXml = new MemoryStream();
                formatterLic.Serialize(fileLicListXml, licList);

                //Установка указателя потока в начало.
                fileLicListXml.Seek(0, SeekOrigin.Begin);


                //Сериализуем наш лист комманд и сохраняем в поток Memory.
                XmlSerializer formatterCom = new XmlSerializer(typeof(TPCommand));

                MemoryStream fileComListXml = new MemoryStream();
                formatterCom.Serialize(fileComListXml, commandList);

                //Установка указателя потока в начало.
                fileComListXml.Seek(0, SeekOrigin.Begin);


                //Сохраняем в сжатом виде на диск
                using (ZipFile zip = new ZipFile())
                {
                    zip.Password = Misc.LicenseExprortUltra;
                    zip.AddEntry(string.Format("{0}.xml", Misc.LicenseExprortNameUltra), fileLicListXml);
                    zip.AddEntry(string.Format("{0}.xml", Misc.CommandName), fileComListXml);
                    zip.Save(string.Format("{0}\\{1}.zip", savePath, Misc.LicenseExprortNameUltra));
                }

                //Закрываем наши потоки
                fileLicListXml.Close();
            }
            catch (Exception ex) {
                throw ex;
            }
        }
        
    }

    public class LicenseExport
    {
        //Реализация класса лицензий стандартной версии.
        public string CompId { get; set; }
        public DateTime EndDate { get; set; }
        public string LicenseType { get; set; }

        //Проверка архива
        public static Boolean CheckArchive(string licPath)
        {
            //Формируем ссылку на архив.
            licPath = string.Format("{0}\\{1}.zip", licPath, Misc.LicenseExprortName);

            if (File.Exists(licPath)) {
                return true;
            }

            return false;
        }

        public static BindingList<LicenseExport> Load(string licPath)
        {

            //Формируем ссылку на архив.
            licPath = string.Format("{0}\\{1}.zip", licPath, Misc.LicenseExprortName);

            BindingList<LicenseExport> licList = new BindingList<LicenseExport>();
            try {

                //Смотрим, если архива нет - возвращаем пустой список лицензий.
                if(!File.Exists(licPath)){
                    return licList;
                }

                //Распаковываем в MemoryStream
                MemoryStream fileLicListXml = new MemoryStream();
                using (ZipFile zip = ZipFile.Read(licPath)){
                    zip.Password = Misc.LicenseExprort;
                    zip[string.Format("{0}.xml", Misc.LicenseExprortName)].Extract(fileLicListXml);
                }
                //Считываем содержимое файла(Назначаем указатель в начало потока)
                fileLicListXml.Seek(0, SeekOrigin.Begin);
                XmlSerializer formatter = new XmlSerializer(typeof(BindingList<LicenseExport>));
                licList = (BindingList<LicenseExport>)formatter.Deserialize(fileLicListXml);

                //Закрываем поток и сжатый файл.
                fileLicListXml.Close();
            }
            catch (Exception ex) {
                throw ex;
            } 
                        
            return licList;
        }

        public static void Save(BindingList<LicenseExport> licList, TPCommand commandList, string savePath)
        {

            try
            {
                //Сериализуем наш лист лицензий и сохраняем в поток Memory.
                XmlSerializer formatterLic = new XmlSerializer(typeof(BindingList<LicenseExport>));

                MemoryStream fileLicListXml = new MemoryStream();
                formatterLic.Serialize(fileLicListXml, licList);

                //Установка указателя потока в начало.
                fileLicListXml.Seek(0, SeekOrigin.Begin);


                //Сериализуем наш лист комманд и сохраняем в поток Memory.
                XmlSerializer formatterCom = new XmlSerializer(typeof(TPCommand));

                MemoryStream fileComListXml = new MemoryStream();
                formatterCom.Serialize(fileComListXml, commandList);

                //Установка указателя потока в начало.
                fileComListXml.Seek(0, SeekOrigin.Begin);


                //Сохраняем в сжатом виде на диск
                using (ZipFile zip = new ZipFile())
                {
                    zip.Password = Misc.LicenseExprort;
                    zip.AddEntry(string.Format("{0}.xml", Misc.LicenseExprortName), fileLicListXml);
                    zip.AddEntry(string.Format("{0}.xml", Misc.CommandName), fileComListXml);
                    zip.Save(string.Format("{0}\\{1}.zip", savePath, Misc.LicenseExprortName));
                }

                //Закрываем наши потоки
                fileLicListXml.Close();
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }
    }
}

using System;
using System.IO;
using Ionic.Zip;
using System.Xml.Serialization;
using System.Security.Cryptography;
using System.Text;

namespace TPExchange
{
    public class Misc
    {
        //Имя архива с лицензиями.
        public static string LicenseExprortName {
            get { return "LicenseExport"; }
        }

        public static string LicenseExprortNameUltra {
            get { return "LicenseExportUltra"; }
        }

        //Имя файла в архиве с лицензиями.
        public static string CommandName {
            get { return "CommandList"; }
        }

        public static string TemplateListName
        {
            get { return "TemplateList"; }         
        } 

        //Ссылка, куда заливать файлы.
        //Используется для доступа по ftp или расположена у поставщика файлов конфигурации.
        public static string MirrorLink {
            get { return "http://mirror.example/TPSettings"; }
        }

        public static string LicenseExprort
        {
            get { return GetHashMd5("<archive-password-seed>");}
        }

        public static string LicenseExprortUltra
        {
            get { return GetHashMd5("<archive-password-seed-ultra>"); }
        }

        public static string GetHashMd5(string input)
        {
            byte[] data = Encoding.Unicode.GetBytes(input);
            MD5 md5Hasher = MD5.Create();
            byte[] hashedBytes = md5Hasher.ComputeHash(data);

            return BitConverter.ToString(hashedBytes).Replace("-", string.Empty);
        }     
    }
}

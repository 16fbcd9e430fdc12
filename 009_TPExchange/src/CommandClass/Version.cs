using System;

namespace TPExchange.CommandClass
{
    public class Version
    {
        public string ActualVersion { get; set; }
    }
}

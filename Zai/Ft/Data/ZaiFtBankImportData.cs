/*
 * Bundles four typed members in a ResultData subclass, each a plain getter and setter over a
 * private field with no checks, so a caller sets only what it needs and reads it back unchanged.
 */
using System.Data.Linq;
using System.Data.Linq.Mapping;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Ft.Data
{
    public class ZaiFtBankImportData : ResultData
    {
        private ZaiFintechHankanSeizoConvertData _FintechHankanSeizoConvertData;
        public ZaiFintechHankanSeizoConvertData FintechHankanSeizoConvertData
        {
            get { return _FintechHankanSeizoConvertData; }
            set { _FintechHankanSeizoConvertData = value; }
        }

        /// <summary>
        /// Same ZaiFintechMappingBankData type and name as in ZaiFtMappingBankData, while this
        /// container pairs it with the bank conversion type instead of basic info.
        /// </summary>
        private ZaiFintechMappingBankData _FintechMappingBankData;
        public ZaiFintechMappingBankData FintechMappingBankData
        {
            get { return _FintechMappingBankData; }
            set { _FintechMappingBankData = value; }
        }

        private ZaiFintechYosoConvertBankData _FintechYosoConvertBankData;
        public ZaiFintechYosoConvertBankData FintechYosoConvertBankData
        {
            get { return _FintechYosoConvertBankData; }
            set { _FintechYosoConvertBankData = value; }
        }

        private ZaiShiwakeDenpyoExtensionData _ShiwakeDenpyoExtensionData;
        public ZaiShiwakeDenpyoExtensionData ShiwakeDenpyoExtensionData
        {
            get { return _ShiwakeDenpyoExtensionData; }
            set { _ShiwakeDenpyoExtensionData = value; }
        }
    }
}

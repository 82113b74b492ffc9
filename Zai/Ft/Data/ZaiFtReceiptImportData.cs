/*
 * Groups six typed members in a ResultData subclass, each a plain getter and setter over a private
 * field, and nests a small KibetsuData type. No member of the container creates or holds a
 * KibetsuData, so callers build that type separately.
 */
using System.Data.Linq;
using System.Data.Linq.Mapping;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Ft.Data {
    public class ZaiFtReceiptImportData : ResultData {
        private ZaiFintechInfoData _FintechInfoData;
        public ZaiFintechInfoData FintechInfoData {
            get { return _FintechInfoData; }
            set { _FintechInfoData = value; }
        }

        private ZaiShiwakeDenpyoExtensionData _ShiwakeDenpyoExtensionData;
        public ZaiShiwakeDenpyoExtensionData ShiwakeDenpyoExtensionData {
            get { return _ShiwakeDenpyoExtensionData; }
            set { _ShiwakeDenpyoExtensionData = value; }
        }

        /// <summary>
        /// Despite its name, this property is typed ZaiSharedImportMappingData, the same type that
        /// ZaiFtSharedImportData exposes as SharedImportMappingData.
        /// </summary>
        private ZaiSharedImportMappingData _FintechMappingReceiptData;
        public ZaiSharedImportMappingData FintechMappingReceiptData {
            get { return _FintechMappingReceiptData; }
            set { _FintechMappingReceiptData = value; }
        }

        private ZaiFintechHankanSeizoConvertData _FintechHankanSeizoConvertData;
        public ZaiFintechHankanSeizoConvertData FintechHankanSeizoConvertData {
            get { return _FintechHankanSeizoConvertData; }
            set { _FintechHankanSeizoConvertData = value; }
        }

        private ZaiFintechYosoConvertReceiptData _FintechYosoConvertReceiptData;
        public ZaiFintechYosoConvertReceiptData FintechYosoConvertReceiptData {
            get { return _FintechYosoConvertReceiptData; }
            set { _FintechYosoConvertReceiptData = value; }
        }

        /// <summary>
        /// Forward and reverse receipt conversion types are kept as two separate members, matching
        /// ZaiFtBankFileDataImportData.
        /// </summary>
        private ZaiFintechYosoReverseConvertReceiptData _FintechYosoReverseConvertReceiptData;
        public ZaiFintechYosoReverseConvertReceiptData FintechYosoReverseConvertReceiptData {
            get { return _FintechYosoReverseConvertReceiptData; }
            set { _FintechYosoReverseConvertReceiptData = value; }
        }

        /// <summary>
        /// Two public int fields, both zero until assigned, with no properties or validation.
        /// </summary>
        public class KibetsuData {
            public int Toki;
            public int Yokki;
        }
    }
}

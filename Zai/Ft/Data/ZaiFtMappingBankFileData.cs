/*
 * Gathers eleven typed members in a ResultData subclass, each a plain getter and setter over a
 * private field with no checks or side effects. Nine of them share type and property name with
 * ZaiFtSharedImportMappingData. This class instead adds FintechInfoData and
 * FintechMappingBankFileData, where that one has MappingData and FintechYosoConvertReceiptData.
 */
using System.Data.Linq;
using System.Data.Linq.Mapping;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Ft.Data {
    public class ZaiFtMappingBankFileData : ResultData {
        private ZaiBasicInfoData _BasicInfoData;
        public ZaiBasicInfoData BasicInfoData {
            get { return _BasicInfoData; }
            set { _BasicInfoData = value; }
        }

        private ZaiFintechInfoData _FintechInfoData;
        public ZaiFintechInfoData FintechInfoData {
            get { return _FintechInfoData; }
            set { _FintechInfoData = value; }
        }

        /// <summary>
        /// The same ZaiFintechMappingBankFileData member under the same name is carried by
        /// ZaiFtBankFileDataImportData.
        /// </summary>
        private ZaiFintechMappingBankFileData _FintechMappingBankFileData;
        public ZaiFintechMappingBankFileData FintechMappingBankFileData {
            get { return _FintechMappingBankFileData; }
            set { _FintechMappingBankFileData = value; }
        }

        /// <summary>
        /// Named KomonsakiData here but KomonsakiInfoData in ZaiFtBankFileDataImportData, although
        /// both hold CmmKomonsakiInfoData.
        /// </summary>
        private CmmKomonsakiInfoData _KomonsakiData;
        public CmmKomonsakiInfoData KomonsakiData {
            get { return _KomonsakiData; }
            set { _KomonsakiData = value; }
        }

        /// <summary>
        /// KazeiKbnData and KazeiKbnSetteiData are separate members of different types, so setting
        /// one leaves the other untouched.
        /// </summary>
        private ZaiKazeiKbnData _KazeiKbnData;
        public ZaiKazeiKbnData KazeiKbnData {
            get { return _KazeiKbnData; }
            set { _KazeiKbnData = value; }
        }

        private ZaiZeiritsuData _ZeiritsuData;
        public ZaiZeiritsuData ZeiritsuData {
            get { return _ZeiritsuData; }
            set { _ZeiritsuData = value; }
        }

        private CmmKomonsakiEarlyShohizeiInfoData _KomonsakiEarlyShohizeiData;
        public CmmKomonsakiEarlyShohizeiInfoData KomonsakiEarlyShohizeiData {
            get { return _KomonsakiEarlyShohizeiData; }
            set { _KomonsakiEarlyShohizeiData = value; }
        }

        private ZaiKazeiKbnSetteiData _KazeiKbnSetteiData;
        public ZaiKazeiKbnSetteiData KazeiKbnSetteiData {
            get { return _KazeiKbnSetteiData; }
            set { _KazeiKbnSetteiData = value; }
        }

        /// <summary>
        /// YosoShikibetsuData appears only here and in ZaiFtSharedImportMappingData among these
        /// containers.
        /// </summary>
        private ZaiYosoShikibetsuData _YosoShikibetsuData;
        public ZaiYosoShikibetsuData YosoShikibetsuData {
            get { return _YosoShikibetsuData; }
            set { _YosoShikibetsuData = value; }
        }

        private ZaiKbnNameInfoData _InputKbnNameData;
        public ZaiKbnNameInfoData InputKbnNameData {
            get { return _InputKbnNameData; }
            set { _InputKbnNameData = value; }
        }

        private ZaiInvoiceTokureiInfoData _InvoiceTokureiData;
        public ZaiInvoiceTokureiInfoData InvoiceTokureiData {
            get { return _InvoiceTokureiData; }
            set { _InvoiceTokureiData = value; }
        }
    }
}

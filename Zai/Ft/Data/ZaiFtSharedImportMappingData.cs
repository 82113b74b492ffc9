/*
 * Gathers eleven typed members in a ResultData subclass, each a plain getter and setter over a
 * private field with no checks or side effects, so members are read back exactly as assigned. Nine
 * members share both type and name with ZaiFtMappingBankFileData, so code that fills either class
 * can treat those nine alike.
 */
using System.Data.Linq;
using System.Data.Linq.Mapping;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Ft.Data
{
    /// <summary>
    /// 자금일보 - Mapping 테이브 조회 DataSource
    /// </summary>
    public class ZaiFtSharedImportMappingData : ResultData
    {
        #region << Property <

        /// <summary>
        /// Named KomonsakiData as in ZaiFtMappingBankFileData, while ZaiFtBankFileDataImportData
        /// calls the same type KomonsakiInfoData.
        /// </summary>
        private CmmKomonsakiInfoData _KomonsakiData;
        public CmmKomonsakiInfoData KomonsakiData
        {
            get { return _KomonsakiData; }
            set { _KomonsakiData = value; }
        }

        private CmmKomonsakiEarlyShohizeiInfoData _KomonsakiEarlyShohizeiData;
        public CmmKomonsakiEarlyShohizeiInfoData KomonsakiEarlyShohizeiData
        {
            get { return _KomonsakiEarlyShohizeiData; }
            set { _KomonsakiEarlyShohizeiData = value; }
        }

        private ZaiBasicInfoData _BasicInfoData;
        public ZaiBasicInfoData BasicInfoData
        {
            get { return _BasicInfoData; }
            set { _BasicInfoData = value; }
        }

        /// <summary>
        /// ZeiritsuData appears under this name and type in ZaiFtMappingBankFileData and
        /// ZaiFtBankFileDataImportData too.
        /// </summary>
        private ZaiZeiritsuData _ZeiritsuData;
        public ZaiZeiritsuData ZeiritsuData
        {
            get { return _ZeiritsuData; }
            set { _ZeiritsuData = value; }
        }

        /// <summary>
        /// KazeiKbnData and KazeiKbnSetteiData are distinct types held in distinct fields, and
        /// neither is derived from the other here.
        /// </summary>
        private ZaiKazeiKbnData _KazeiKbnData;
        public ZaiKazeiKbnData KazeiKbnData
        {
            get { return _KazeiKbnData; }
            set { _KazeiKbnData = value; }
        }

        private ZaiKazeiKbnSetteiData _KazeiKbnSetteiData;
        public ZaiKazeiKbnSetteiData KazeiKbnSetteiData
        {
            get { return _KazeiKbnSetteiData; }
            set { _KazeiKbnSetteiData = value; }
        }

        private ZaiYosoShikibetsuData _YosoShikibetsuData;
        public ZaiYosoShikibetsuData YosoShikibetsuData
        {
            get { return _YosoShikibetsuData; }
            set { _YosoShikibetsuData = value; }
        }

        private ZaiKbnNameInfoData _InputKbnNameData;
        public ZaiKbnNameInfoData InputKbnNameData
        {
            get { return _InputKbnNameData; }
            set { _InputKbnNameData = value; }
        }

        private ZaiInvoiceTokureiInfoData _InvoiceTokureiData;
        public ZaiInvoiceTokureiInfoData InvoiceTokureiData
        {
            get { return _InvoiceTokureiData; }
            set { _InvoiceTokureiData = value; }
        }

        /// <summary>
        /// Typed ZaiSharedImportMappingData, which differs from this class
        /// ZaiFtSharedImportMappingData by its missing Ft, so the class does not contain itself.
        /// </summary>
        private ZaiSharedImportMappingData _MappingData;
        public ZaiSharedImportMappingData MappingData
        {
            get { return _MappingData; }
            set { _MappingData = value; }
        }

        /// <summary>
        /// Also present under the same name in ZaiFtMappingReceiptData, ZaiFtReceiptImportData and
        /// ZaiFtBankFileDataImportData.
        /// </summary>
        private ZaiFintechYosoConvertReceiptData _FintechYosoConvertReceiptData;
        public ZaiFintechYosoConvertReceiptData FintechYosoConvertReceiptData
        {
            get { return _FintechYosoConvertReceiptData; }
            set { _FintechYosoConvertReceiptData = value; }
        }
        #endregion
    }
}

/*
 * Gathers eleven typed members into one ResultData subclass so they can be filled and passed
 * around as a single object. Every property is a plain getter and setter over its private field,
 * with no validation, defaults or side effects. Members can therefore be set in any order and read
 * back exactly as assigned, and any member not set keeps its field's default.
 */
using System.Data.Linq;
using System.Data.Linq.Mapping;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Ft.Data
{
    /// <summary>
    /// 미디어파일 읽기 Data Source
    /// </summary>
    public class ZaiFtBankFileDataImportData : ResultData
    {
        /// <summary>
        /// FintechInfoData, FintechMappingBankFileData, InputKbnNameData, InvoiceTokureiData,
        /// ZeiritsuData and KomonsakiEarlyShohizeiData also appear under the same names and types
        /// in ZaiFtMappingBankFileData, so values can be handed across one property at a time.
        /// </summary>
        private ZaiFintechInfoData _FintechInfoData;
        public ZaiFintechInfoData FintechInfoData
        {
            get { return _FintechInfoData; }
            set { _FintechInfoData = value; }
        }

        private ZaiFintechHankanSeizoConvertData _FintechHankanSeizoConvertData;
        public ZaiFintechHankanSeizoConvertData FintechHankanSeizoConvertData
        {
            get { return _FintechHankanSeizoConvertData; }
            set { _FintechHankanSeizoConvertData = value; }
        }

        private ZaiFintechMappingBankFileData _FintechMappingBankFileData;
        public ZaiFintechMappingBankFileData FintechMappingBankFileData
        {
            get { return _FintechMappingBankFileData; }
            set { _FintechMappingBankFileData = value; }
        }

        /// <summary>
        /// The forward and reverse receipt conversion types sit side by side here, just as in
        /// ZaiFtReceiptImportData; each is a separate member and must be set on its own.
        /// </summary>
        private ZaiFintechYosoConvertReceiptData _FintechYosoConvertReceiptData;
        public ZaiFintechYosoConvertReceiptData FintechYosoConvertReceiptData
        {
            get { return _FintechYosoConvertReceiptData; }
            set { _FintechYosoConvertReceiptData = value; }
        }

        private ZaiFintechYosoReverseConvertReceiptData _FintechYosoReverseConvertReceiptData;
        public ZaiFintechYosoReverseConvertReceiptData FintechYosoReverseConvertReceiptData
        {
            get { return _FintechYosoReverseConvertReceiptData; }
            set { _FintechYosoReverseConvertReceiptData = value; }
        }

        private ZaiShiwakeDenpyoExtensionData _ShiwakeDenpyoExtensionData;
        public ZaiShiwakeDenpyoExtensionData ShiwakeDenpyoExtensionData
        {
            get { return _ShiwakeDenpyoExtensionData; }
            set { _ShiwakeDenpyoExtensionData = value; }
        }

        /// <summary>
        /// Holds the same CmmKomonsakiInfoData type that ZaiFtMappingBankFileData and
        /// ZaiFtSharedImportMappingData expose as KomonsakiData, so code copying between them must
        /// match by type, not by property name.
        /// </summary>
        private CmmKomonsakiInfoData _KomonsakiInfoData;
        public CmmKomonsakiInfoData KomonsakiInfoData
        {
            get { return _KomonsakiInfoData; }
            set { _KomonsakiInfoData = value; }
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

        private ZaiZeiritsuData _ZeiritsuData;
        public ZaiZeiritsuData ZeiritsuData
        {
            get { return _ZeiritsuData; }
            set { _ZeiritsuData = value; }
        }

        private CmmKomonsakiEarlyShohizeiInfoData _KomonsakiEarlyShohizeiData;
        public CmmKomonsakiEarlyShohizeiInfoData KomonsakiEarlyShohizeiData
        {
            get { return _KomonsakiEarlyShohizeiData; }
            set { _KomonsakiEarlyShohizeiData = value; }
        }
    }
}

/*
 * Holds four typed members in a ResultData subclass, each a plain getter and setter over a private
 * field with no checks, so values are read back as assigned.
 */
using System.Data.Linq;
using System.Data.Linq.Mapping;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Ft.Data
{
    /// <summary>
    /// 자금일보 - Mapping 테이브 리스트 조회 DataSource
    /// </summary>
    public class ZaiFtMappingReceiptData : ResultData
    {
        #region << Property

        private ZaiBasicInfoData _BasicInfoData;
        public ZaiBasicInfoData BasicInfoData
        {
            get { return _BasicInfoData; }
            set { _BasicInfoData = value; }
        }

        private ZaiFintechInfoData _FintechInfoData;
        public ZaiFintechInfoData FintechInfoData
        {
            get { return _FintechInfoData; }
            set { _FintechInfoData = value; }
        }

        /// <summary>
        /// Typed ZaiFintechMappingReceiptData here, while ZaiFtReceiptImportData uses the same
        /// property name for a ZaiSharedImportMappingData, so values do not carry over between the
        /// two by name alone.
        /// </summary>
        private ZaiFintechMappingReceiptData _FintechMappingReceiptData;
        public ZaiFintechMappingReceiptData FintechMappingReceiptData
        {
            get { return _FintechMappingReceiptData; }
            set { _FintechMappingReceiptData = value; }
        }

        private ZaiFintechYosoConvertReceiptData _FintechYosoConvertReceiptData;
        public ZaiFintechYosoConvertReceiptData FintechYosoConvertReceiptData
        {
            get { return _FintechYosoConvertReceiptData; }
            set { _FintechYosoConvertReceiptData = value; }
        }
    }
    #endregion
}

/*
 * Collects four typed members in a ResultData subclass, each a plain getter and setter over a
 * private field, so the data can be passed around as one object.
 */
using System.Data.Linq;
using System.Data.Linq.Mapping;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Ft.Data
{
    /// <summary>
    /// 파일에서 읽어온 데이타를 처리하기 위한 데이터모델
    /// </summary>
    public class ZaiFtSharedImportData : ResultData
    {
        #region << Property >>
        private ZaiFintechInfoData _FintechInfoData;
        public ZaiFintechInfoData FintechInfoData
        {
            get { return _FintechInfoData; }
            set { _FintechInfoData = value; }
        }

        /// <summary>
        /// Same type as the FintechMappingReceiptData property of ZaiFtReceiptImportData and the
        /// MappingData property of ZaiFtSharedImportMappingData.
        /// </summary>
        private ZaiSharedImportMappingData _SharedImportMappingData;
        public ZaiSharedImportMappingData SharedImportMappingData
        {
            get { return _SharedImportMappingData; }
            set { _SharedImportMappingData = value; }
        }

        /// <summary>
        /// VZaiShiwakeDenpyoData is held by no other container here; it sits beside
        /// ZaiShiwakeDenpyoExtensionData as a separate member, and the two are set independently.
        /// </summary>
        private VZaiShiwakeDenpyoData _ShiwakeDenpyoData;
        public VZaiShiwakeDenpyoData ShiwakeDenpyoData
        {
            get { return _ShiwakeDenpyoData; }
            set { _ShiwakeDenpyoData = value; }
        }

        private ZaiShiwakeDenpyoExtensionData _ShiwakeDenpyoExtensionData;
        public ZaiShiwakeDenpyoExtensionData ShiwakeDenpyoExtensionData
        {
            get { return _ShiwakeDenpyoExtensionData; }
            set { _ShiwakeDenpyoExtensionData = value; }
        }
        #endregion
    }
}

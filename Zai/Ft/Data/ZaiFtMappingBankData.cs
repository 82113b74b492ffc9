/*
 * Pairs ZaiBasicInfoData with ZaiFintechMappingBankData in a ResultData subclass through two plain
 * getter and setter properties; ZaiFtBankImportData holds the same FintechMappingBankData member
 * under the same name.
 */
using System.Data.Linq;
using System.Data.Linq.Mapping;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Ft.Data {
    public class ZaiFtMappingBankData : ResultData {
        private ZaiBasicInfoData _BasicInfoData;
        public ZaiBasicInfoData BasicInfoData {
            get { return _BasicInfoData; }
            set { _BasicInfoData = value; }
        }

        private ZaiFintechMappingBankData _FintechMappingBankData;
        public ZaiFintechMappingBankData FintechMappingBankData {
            get { return _FintechMappingBankData; }
            set { _FintechMappingBankData = value; }
        }
    }
}

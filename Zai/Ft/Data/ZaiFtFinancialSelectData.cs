/*
 * Carries three typed members in a ResultData subclass, each stored and returned by a plain getter
 * and setter with no checks.
 */
using System.Data.Linq;
using System.Data.Linq.Mapping;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Ft.Data
{
    public class ZaiFtFinancialSelectData : ResultData
    {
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
        /// ZaiFintechMappingAccountData is held by no other container among these types, while the
        /// other two members recur in several of them.
        /// </summary>
        private ZaiFintechMappingAccountData _FintechMappingAccountData;
        public ZaiFintechMappingAccountData FintechMappingAccountData
        {
            get { return _FintechMappingAccountData; }
            set { _FintechMappingAccountData = value; }
        }
    }
}

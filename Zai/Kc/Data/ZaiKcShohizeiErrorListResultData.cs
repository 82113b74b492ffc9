/*
 * Carries one ZaiKbnNameInfoData on top of ResultData. The constructor creates it, so the property
 * is non-null on a new instance until the setter replaces it, possibly with null.
 */
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Kc.Data
{
    [global::Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")]public class ZaiKcShohizeiErrorListResultData : ResultData
    {
        private ZaiKbnNameInfoData m_ZaiKbnNameInfo;

        public ZaiKcShohizeiErrorListResultData()
        {
            this.m_ZaiKbnNameInfo = new ZaiKbnNameInfoData();
        }

        public ZaiKbnNameInfoData ZaiKbnNameInfo
        {
            get
            {
                return this.m_ZaiKbnNameInfo;
            }
            set
            {
                this.m_ZaiKbnNameInfo = value;
            }
        }
    }
}

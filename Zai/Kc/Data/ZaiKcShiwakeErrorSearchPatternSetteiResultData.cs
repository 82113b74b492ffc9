/*
 * Groups several data objects and an int array as one result derived from ResultData. The
 * constructor creates five of the objects, so their getters start non-null, and it leaves the
 * array and TokureiData null. Dispose then calls Dispose on four of the held objects directly and
 * on TokureiData only when it is present. Any member can be swapped through its setter between
 * construction and Dispose.
 */
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Kc.Data
{
    public class ZaiKcShiwakeErrorSearchPatternSetteiResultData : ResultData
    {
        private CmmKomonsakiInfoData m_CmmKomonsakiInfo;
        private ZaiBasicInfoData m_ZaiBasicInfo;
        private ZaiKbnNameInfoData m_ZaiKbnNameInfo;
        private ZaiNikkiChoRenzokuSearchPatternData m_ZaiNikkiChoRenzokuSearchPattern;
        /// <summary>
        /// The constructor creates no array, so this is null until set. A null here and an empty
        /// array are two different states for any reader.
        /// </summary>
        private int[] m_DeleteSerialNumber;
        private ZaiZeiritsuData m_ZaiZeiritsu;
        // インボイス対応 2023.04.05
        private ZaiInvoiceTokureiInfoData _TokureiData;

        public ZaiKcShiwakeErrorSearchPatternSetteiResultData()
        {
            this.m_CmmKomonsakiInfo = new CmmKomonsakiInfoData();
            this.m_ZaiBasicInfo = new ZaiBasicInfoData();
            this.m_ZaiKbnNameInfo = new ZaiKbnNameInfoData();
            this.m_ZaiNikkiChoRenzokuSearchPattern = new ZaiNikkiChoRenzokuSearchPatternData();
            this.m_ZaiZeiritsu = new ZaiZeiritsuData();
        }

        public ZaiZeiritsuData ZaiZeiritsu
        {
            get
            {
                return this.m_ZaiZeiritsu;
            }
            set
            {
                this.m_ZaiZeiritsu = value;
            }
        }

        public CmmKomonsakiInfoData CmmKomonsakiInfo
        {
            get
            {
                return this.m_CmmKomonsakiInfo;
            }
            set
            {
                this.m_CmmKomonsakiInfo = value;
            }
        }

        public ZaiBasicInfoData ZaiBasicInfo
        {
            get
            {
                return this.m_ZaiBasicInfo;
            }
            set
            {
                this.m_ZaiBasicInfo = value;
            }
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

        public ZaiNikkiChoRenzokuSearchPatternData ZaiNikkiChoRenzokuSearchPattern
        {
            get
            {
                return this.m_ZaiNikkiChoRenzokuSearchPattern;
            }
            set
            {
                this.m_ZaiNikkiChoRenzokuSearchPattern = value;
            }
        }

        public int[] DeleteSerialNumber
        {
            get
            {
                return this.m_DeleteSerialNumber;
            }
            set
            {
                this.m_DeleteSerialNumber = value;
            }
        }

        // インボイス対応 2023.04.05 Start
        public ZaiInvoiceTokureiInfoData TokureiData
        {
            get { return _TokureiData; }
            set { _TokureiData = value; }
        }
        // インボイス対応 2023.04.05 End

        /// <summary>
        /// Disposeメソッド
        /// </summary>
        /// <remarks>
        /// 2010.10.13 新債権初版 Indexoutofrange修正
        /// </remarks>
        public void Dispose()
        {
            // Runs the member Dispose calls in a fixed order with no null checks. If a setter
            // replaced one of these four with null, the call throws a NullReferenceException at
            // that point and the members after it are not disposed.
            this.m_CmmKomonsakiInfo.Dispose();
            this.m_ZaiBasicInfo.Dispose();
            this.ZaiKbnNameInfo.Dispose();
            this.m_ZaiNikkiChoRenzokuSearchPattern.Dispose();
            // インボイス対応 2023.04.05 Start
            if (!(TokureiData is null))
            {
                TokureiData.Dispose();
            }
            // インボイス対応 2023.04.05 End
        }
    }
}

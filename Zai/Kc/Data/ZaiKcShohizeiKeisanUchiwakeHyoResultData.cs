/*
 * Holds each end of a check period in two separate forms, a DateTime and an era string with year,
 * month and day ints, plus one ZaiSeikyuKbnInfoData, all as plain get/set properties. The two
 * forms are independent fields, so setting CheckFromDate does not update the era parts and setting
 * the era parts does not update the date. The producer must fill both forms consistently.
 */
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using System;

namespace Jalnorex.Ixvorio.Zai.Kc.Data
{
	//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
	//  作　　成：2012/05/18
	//  更　　新：2012/08/01
	//  更　　新：2012/11/14
	[global::Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.3.0")]public class ZaiKcShohizeiKeisanUchiwakeHyoResultData : ResultData, IDisposable
	{
		/// <summary>
		/// The constructor assigns nothing, so unset DateTime fields hold DateTime.MinValue, unset
		/// era strings are null and unset ints are 0.
		/// </summary>
		private DateTime m_checkFromDate;
		private string m_checkFromEra;
		private int m_checkFromEraYear;
		private int m_checkFromEraMonth;
		private int m_checkFromEraDay;
		private DateTime m_checkToDate;
		private string m_checkToEra;
		private int m_checkToEraYear;
		private int m_checkToEraMonth;
		private int m_checkToEraDay;
        private ZaiSeikyuKbnInfoData _SeikyuKbnInfoData;
		/// <summary>
		/// ZaiKcShohizeiKeisanUchiwakeHyoResultData
		/// </summary>
		public ZaiKcShohizeiKeisanUchiwakeHyoResultData()
		{
		}

		/// <summary>
		/// 日付（自）+ 年号
		/// </summary>
		public DateTime CheckFromDate
		{
			get { return m_checkFromDate; }
			set { m_checkFromDate = value; }
		}

		/// <summary>
		/// 日付（至）+ 年号
		/// </summary>
        public DateTime CheckToDate
		{
			get { return m_checkToDate; }
			set { m_checkToDate = value; }
		}

        /// <summary>
        /// 年号（自）
        /// </summary>
        public string CheckFromEra
		{
			get { return m_checkFromEra; }
			set { m_checkFromEra = value; }
		}

		/// <summary>
		/// 年（自）
		/// </summary>
		public int  CheckFromEraYear
		{
			get { return m_checkFromEraYear; }
			set { m_checkFromEraYear = value; }
		}

		/// <summary>
		/// 月（自）
		/// </summary>
		public int  CheckFromEraMonth
		{
			get { return m_checkFromEraMonth; }
			set { m_checkFromEraMonth = value; }
		}

		/// <summary>
		/// 日（自）
		/// </summary>
		public int  CheckFromEraDay
		{
			get { return m_checkFromEraDay; }
			set { m_checkFromEraDay = value; }
		}

		/// <summary>
		/// 年号（至）
		/// </summary>
        public string CheckToEra
		{
			get { return m_checkToEra; }
			set { m_checkToEra = value; }
		}

		/// <summary>
		/// 年（至）
		/// </summary>
		public int  CheckToEraYear
		{
			get { return m_checkToEraYear; }
			set { m_checkToEraYear = value; }
		}

		/// <summary>
		/// 月（至）
		/// </summary>
		public int  CheckToEraMonth
		{
			get { return m_checkToEraMonth; }
			set { m_checkToEraMonth = value; }
		}

		/// <summary>
		/// 日（至）
		/// </summary>
		public int  CheckToEraDay
		{
			get { return m_checkToEraDay; }
			set { m_checkToEraDay = value; }
		}

        public ZaiSeikyuKbnInfoData SeikyuKbnInfoData
        {
            get { return _SeikyuKbnInfoData; }
            set { _SeikyuKbnInfoData = value; }
        }

        /// <summary>
        /// Implementing IDisposable lets callers wrap the object in a using block, but this method
        /// does nothing, so the held SeikyuKbnInfoData is not disposed through it.
        /// </summary>
        public void Dispose()
        {
        }
	}
}

/*
 * Exposes static page methods marked WebMethod that pass arrays of SomeData; Read builds a fresh
 * list of 100 numbered rows on every call and returns it as an array.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.Services;

namespace GridTest
{
	/// <summary>
	/// Plain record with one backing field per property; its four properties make up each row that
	/// the page methods take or return.
	/// </summary>
	public class SomeData
	{
		private string name, city, car;
		private int age;

		public string Name
		{
			get { return name; }
			set { name = value; }
		}

		public string City
		{
			get { return city; }
			set { city = value; }
		}

		public string Car
		{
			get { return car; }
			set { car = value; }
		}

		public int Age
		{
			get { return age; }
			set { age = value; }
		}
	}

	public class _default : System.Web.UI.Page
	{
		protected void Page_Load(object sender, EventArgs e)
		{

		}

		[WebMethod]
		public static SomeData[] Read()
		{
			List<SomeData> theList = new List<SomeData>();
			// Rows are numbered from 1, so i = 0 yields "Name 1", "City 1", "Car 1" and Age 1, and
			// the last pass gives Age 100.
			for (int i = 0; i < 100; i++)
			{
				SomeData sd = new SomeData();
				sd.Name = "Name " + (i + 1).ToString();
				sd.City = "City " + (i + 1).ToString();
				sd.Car = "Car " + (i + 1).ToString();
				sd.Age = (i + 1);
				theList.Add(sd);
			}

			return theList.ToArray();
		}

		[WebMethod]
		public static void Create(SomeData[] data)
		{
		}

		[WebMethod]
		public static void Destroy(SomeData[] data)
		{
		}

		[WebMethod]
		public static void Update(SomeData[] data)
		{
		}
	}
}

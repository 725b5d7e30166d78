/*
 * Checks a served page over HTTP: one test fetches its markup, one calls its page methods by
 * posting JSON to default.aspx/{method}, and one calls _default.Read in process.
 */
using System;
using System.Net;
using Xunit;

namespace GridTest.Tests
{
	public class PageTests
	{
		// The page as web/serve.sh serves it; GRIDTEST_URL points elsewhere.
		static readonly string BaseUrl = Environment.GetEnvironmentVariable("GRIDTEST_URL") ?? "http://127.0.0.1:8080/";

		static string Post(string method, string body)
		{
			using (var client = new WebClient())
			{
				client.Headers[HttpRequestHeader.ContentType] = "application/json";
				// The method name is appended straight after BaseUrl + "default.aspx/", so a
				// GRIDTEST_URL value without a trailing slash gives a wrong path.
				return client.UploadString(BaseUrl + "default.aspx/" + method, body);
			}
		}

		[Fact]
		public void PageGivesTheBrowserPageMethods()
		{
			using (var client = new WebClient())
			{
				string page = client.DownloadString(BaseUrl);
				Assert.Contains("PageMethods.registerClass", page);
				Assert.Contains("id=\"grid\"", page);
			}
		}

		[Fact]
		public void ReadReturnsTheHundredNumberedRecords()
		{
			// Read runs in process here, with no server involved.
			SomeData[] records = _default.Read();
			Assert.Equal(100, records.Length);
			Assert.Equal(new object[] { "Name 1", "City 1", "Car 1", 1 },
				new object[] { records[0].Name, records[0].City, records[0].Car, records[0].Age });
			Assert.Equal(new object[] { "Name 100", "City 100", "Car 100", 100 },
				new object[] { records[99].Name, records[99].City, records[99].Car, records[99].Age });
		}

		[Fact]
		public void CreateUpdateDestroyDiscardTheRecords()
		{
			string before = Post("Read", "{}");
			// Page method replies wrap the result in a "d" property.
			Assert.StartsWith("{\"d\":[{\"Name\":\"Name 1\"", before);
			foreach (string method in new[] { "Create", "Update", "Destroy" })
				Assert.Equal("{\"d\":null}", Post(method, "{\"data\":[{\"Name\":\"x\",\"City\":\"y\",\"Car\":\"z\",\"Age\":3}]}"));
			// The whole Read response is compared as text, so any change to any record made by the
			// three calls fails the test.
			Assert.Equal(before, Post("Read", "{}"));
		}
	}
}

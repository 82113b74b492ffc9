// Stand-in for the fintech web service, written for this project: the endpoints ZaiFwFintechUILogic (part 089) and the menu reach.
//
// What it answers, each from the request:
// - HEAD/GET "/": the site answers (the menu's reachability check).
// - "web/<site>/<menu>/<item>": the page a web-menu setting points at (a plain page naming the item).
// - "zaim/setting/epap?token=": the bank-link setting page the menu opens in the browser (no contract).
// - "api/AiConnectApi/Epap/GetAtypicalBannerUrl" (the AiConnectApiUrl setting): the free-format AI-OCR page of a known
//   user whose account a test's own call has given a contract (its web-menu page here); refused otherwise.
// - "api/fintechapi/common/getlogin": checks the user ID and password against the accounts given on the command line.
// - "api/fintechapi/common/getfintechinfo", "getgroupinfobyuserid": a known user belongs to no fintech group and holds
//   neither the receipt nor the bank contract, unless a test's own call has given them (test/contract below).
// - "api/fintechapi/common/getthumbnail", "getfullimage": the uploaded image is sent back as it came (no scaling).
// - "api/fintechapi/invoice/getregistratednumberlist": each registration number is checked for its form (T, 13 digits,
//   check digit); the stand-in holds no registry, so a well-formed number is answered "not found".
// - every paid service (receipt analysis/OCR, image storage, bank data, bank files, shared import, accounting link):
//   refused, as no group has a contract here; the licence query of the accounting link lists no group.
// - "test/contract", "test/storage", "test/reset": a test's own call (no start or setting makes it) gives an account
//   a group with the contracts it names, or puts accounting records in the smart-service storage of that group, for
//   the test's run. With such a contract the paid services the receipt, bank-file and shared imports use do their
//   work in plain form (Work.cs): a receipt image's text is read for its date, amount and payee, a bank statement
//   CSV and a shared-import CSV are read line by line.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Text.Json;
using System.Text.Json.Nodes;

namespace FintechApiStandIn
{
    sealed class Api
    {
        const string ApiRoot = "api/fintechapi/";
        readonly Dictionary<string, string> accounts;
        readonly Work work = new Work();

        public Api(Dictionary<string, string> accounts)
        {
            this.accounts = accounts;
        }

        public void Handle(HttpListenerContext context)
        {
            try
            {
                var req = context.Request;
                string path = req.Url.AbsolutePath.TrimStart('/');
                byte[] body;
                using (var ms = new MemoryStream()) { req.InputStream.CopyTo(ms); body = ms.ToArray(); }
                Console.WriteLine(req.HttpMethod + " /" + path);
                if (path.StartsWith("test/", StringComparison.OrdinalIgnoreCase))
                    Json(context, work.Control(path.Substring(5).ToLowerInvariant(), body));
                else if (path.StartsWith(ApiRoot, StringComparison.OrdinalIgnoreCase))
                    HandleApi(context, path.Substring(ApiRoot.Length).ToLowerInvariant(), body);
                else if (path.Equals("api/aiconnectapi/epap/getatypicalbannerurl", StringComparison.OrdinalIgnoreCase))
                    FreeFormat(context);
                else if (path.Length == 0)
                    Html(context, "Fintech service stand-in", "This local server stands in for the fintech web service.");
                else if (path.StartsWith("web/", StringComparison.OrdinalIgnoreCase))
                    Html(context, "Web menu: " + path.Substring(4), "Stand-in page of the web menu item " + path.Substring(4) + ".");
                else if (path.Equals("zaim/setting/epap", StringComparison.OrdinalIgnoreCase))
                    Html(context, "Bank link settings", "No bank-link contract is held for this company, so no bank can be linked.");
                else
                    Status(context, 404);
            }
            catch (Exception ex)
            {
                Console.Error.WriteLine(ex);
                try { Status(context, 500); } catch { }
            }
        }

        void HandleApi(HttpListenerContext context, string op, byte[] body)
        {
            var q = context.Request.QueryString;
            JsonObject input = null;
            if (body.Length > 0 && (context.Request.ContentType ?? "").StartsWith("application/json", StringComparison.OrdinalIgnoreCase))
                input = JsonNode.Parse(body) as JsonObject;

            switch (op)
            {
                case "common/getlogin":
                    {
                        string user = q["userID"] ?? "";
                        string password = q["password"] ?? "";
                        if (accounts.TryGetValue(user, out var known) && known == password)
                            Json(context, Result("00", ""));
                        else
                            Json(context, Result("01", "ユーザーIDまたはパスワードが違います。"));
                        return;
                    }
                case "common/getfintechinfo":
                    {
                        string user = q["userID"] ?? "";
                        var r = accounts.ContainsKey(user)
                            ? Result("00", "Fintechの契約がありません。")
                            : Result("99", "ユーザーID " + user + " は登録されていません。");
                        var contract = accounts.ContainsKey(user) ? work.ContractOf(user) : null;
                        if (contract != null) r["ReturnMessage"] = "";
                        r["FintechGroupID"] = contract?.Group ?? "";
                        r["BankContract"] = contract?.Bank ?? false;
                        r["ReceiptContract"] = contract?.Receipt ?? false;
                        Json(context, r);
                        return;
                    }
                case "common/getgroupinfobyuserid":
                    Json(context, new JsonObject { ["GroupID"] = "", ["GroupKbn"] = "", ["GroupName"] = "" });
                    return;
                case "common/getthumbnail":
                case "common/getfullimage":
                    {
                        byte[] file = UploadedFile(context.Request.ContentType, body);
                        if (file == null) { Status(context, 400); return; }
                        Bytes(context, file, "image/jpeg");
                        return;
                    }
                case "imageanalysis/getfullimage":
                    // Images are stored only by addimage, which needs the receipt contract.
                    Status(context, 404);
                    return;
                case "invoice/getregistratednumberlist":
                    {
                        var list = new JsonArray();
                        foreach (var n in (input?["RegistratedNumbers"] as JsonArray) ?? new JsonArray())
                        {
                            string number = (string)n ?? "";
                            var row = IsRegistratedNumber(number)
                                ? Result("10", "登録番号 " + number + " は登録されていません(この代替サーバーは登録簿を持ちません)。")
                                : Result("11", "登録番号 " + number + " の形式が正しくありません。");
                            row["RegistratedNumber"] = number;
                            list.Add(row);
                        }
                        var r = Result("00", "");
                        r["RegistratedNumbers"] = list;
                        Json(context, r);
                        return;
                    }
                case "accounting/getdataselectinfo":
                    {
                        var r = Result("00", "スマート会計連携の契約がありません。");
                        r["SelectGroups"] = work.SelectGroups((string)input?["JalnorexID"] ?? "", (string)input?["ServiceType"] ?? "");
                        Json(context, r);
                        return;
                    }
            }

            if (!IsPaidService(op)) { Status(context, 404); return; }
            string group = (string)(input?["GroupID"] ?? input?["CorpGroupID"]) ?? q["groupID"] ?? "";
            string account = (string)(input?["UserID"] ?? input?["JalnorexID"]) ?? q["userID"] ?? "";
            // a GET request's query is its input
            input ??= new JsonObject(q.AllKeys.Where(k => k != null).Select(k => KeyValuePair.Create(k, (JsonNode)q[k])));
            JsonObject done = work.Serve(op, group, account, input);
            if (done != null) { Json(context, done); return; }
            var refused = Result("99", group.Length == 0
                ? "Fintechの契約がありません。"
                : "グループ " + group + " にはこのサービスの契約がありません。");
            // The list members the callers walk come back empty rather than missing.
            switch (op)
            {
                case "zaim/getaccountlist": refused["Accounts"] = new JsonArray(); break;
                case "zaim/getcategorylist": refused["Categories"] = new JsonArray(); break;
                case "zaim/getgenrelist": refused["Genres"] = new JsonArray(); break;
                case "zaim/getmoneylist": refused["Monies"] = new JsonArray(); break;
                case "bankfile/convert": refused["CommonData"] = new JsonArray(); break;
                case "accounting/getdata":
                case "sharedfile/convert": refused["Accountings"] = new JsonArray(); break;
                case "accounting/getimages": refused["images"] = new JsonObject(); refused["cutImages"] = new JsonObject(); break;
                case "accounting/getshiwakeimages": refused["images"] = new JsonObject(); break;
            }
            Json(context, refused);
        }

        /// <summary>The free-format AI-OCR page of a known user with a contract (its web-menu page here), else refused.</summary>
        void FreeFormat(HttpListenerContext context)
        {
            string user = context.Request.QueryString["UserID"] ?? "";
            bool known = accounts.TryGetValue(user, out var password) && password == (context.Request.QueryString["Password"] ?? "");
            var r = known && work.ContractOf(user) != null ? Result("00", "") : Result("99", "フリーフォーマットAI-OCRの契約がありません。");
            if ((string)r["ReturnCode"] == "00")
                r["Url"] = context.Request.Url.GetLeftPart(UriPartial.Authority) + "/web/Fintech/FreeFormat/" + Uri.EscapeDataString(user);
            Json(context, r);
        }

        static bool IsPaidService(string op)
        {
            return op.StartsWith("imageanalysisv2/") || op.StartsWith("zaim/") || op.StartsWith("bankfile/")
                || op.StartsWith("accounting/") || op.StartsWith("sharedfile/");
        }

        static JsonObject Result(string code, string message)
        {
            return new JsonObject { ["ReturnCode"] = code, ["ReturnMessage"] = message };
        }

        /// <summary>T followed by 13 digits whose first is the check digit of the other 12 (9 - sum of digits weighted 1,2,1,2... from the last, mod 9).</summary>
        static bool IsRegistratedNumber(string number)
        {
            if (number.Length != 14 || number[0] != 'T' || !number.Skip(1).All(c => c >= '0' && c <= '9')) return false;
            int sum = 0;
            for (int n = 1; n <= 12; n++)
                sum += (number[14 - n] - '0') * (n % 2 == 1 ? 1 : 2);
            return number[1] - '0' == 9 - sum % 9;
        }

        /// <summary>The content of the first file part of a multipart/form-data body (WebClient.UploadFile).</summary>
        static byte[] UploadedFile(string contentType, byte[] body)
        {
            int b = (contentType ?? "").IndexOf("boundary=", StringComparison.OrdinalIgnoreCase);
            if (b < 0) return null;
            byte[] boundary = Encoding.ASCII.GetBytes("--" + contentType.Substring(b + 9).Trim('"'));
            int start = IndexOf(body, boundary, 0);
            if (start < 0) return null;
            int headerEnd = IndexOf(body, Encoding.ASCII.GetBytes("\r\n\r\n"), start);
            if (headerEnd < 0) return null;
            int dataStart = headerEnd + 4;
            int end = IndexOf(body, Encoding.ASCII.GetBytes("\r\n").Concat(boundary).ToArray(), dataStart);
            if (end < 0) return null;
            return body.Skip(dataStart).Take(end - dataStart).ToArray();
        }

        static int IndexOf(byte[] data, byte[] pattern, int from)
        {
            for (int i = from; i <= data.Length - pattern.Length; i++)
            {
                int j = 0;
                while (j < pattern.Length && data[i + j] == pattern[j]) j++;
                if (j == pattern.Length) return i;
            }
            return -1;
        }

        static void Json(HttpListenerContext context, JsonNode node)
        {
            Bytes(context, Encoding.UTF8.GetBytes(node.ToJsonString(new JsonSerializerOptions { Encoder = System.Text.Encodings.Web.JavaScriptEncoder.UnsafeRelaxedJsonEscaping })), "application/json; charset=utf-8");
        }

        static void Html(HttpListenerContext context, string title, string text)
        {
            string page = "<!DOCTYPE html><html><head><meta charset=\"utf-8\"><title>" + WebUtility.HtmlEncode(title) + "</title></head><body><h1>"
                + WebUtility.HtmlEncode(title) + "</h1><p>" + WebUtility.HtmlEncode(text) + "</p><p>(local stand-in)</p></body></html>";
            Bytes(context, Encoding.UTF8.GetBytes(page), "text/html; charset=utf-8");
        }

        static void Bytes(HttpListenerContext context, byte[] data, string contentType)
        {
            var res = context.Response;
            res.StatusCode = 200;
            res.ContentType = contentType;
            res.ContentLength64 = data.Length;
            if (!context.Request.HttpMethod.Equals("HEAD", StringComparison.OrdinalIgnoreCase))
                res.OutputStream.Write(data, 0, data.Length);
            res.Close();
        }

        static void Status(HttpListenerContext context, int code)
        {
            context.Response.StatusCode = code;
            context.Response.ContentLength64 = 0;
            context.Response.Close();
        }
    }
}

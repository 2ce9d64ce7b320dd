#!/usr/bin/env python3
# Stand-in for the program's web site, which can't be had: it keeps the security-deposit
# records in SQLite and answers the program's POSTs to CoreQuery (one line of text) and
# Report (rows as DataSet XML). Usage: site.py PORT DATABASE
import csv, os, sqlite3, sys
from datetime import datetime
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import parse_qsl
from xml.sax.saxutils import escape

SCHEMA = """
CREATE TABLE Users (UserName TEXT PRIMARY KEY, Password TEXT, FullName TEXT, UserType TEXT);
CREATE TABLE LoginLog (UserName TEXT, FullName TEXT, LoginTime TEXT);
CREATE TABLE SDDetail (SRNO INTEGER PRIMARY KEY, YEAR TEXT, CONTRACTAGREEMENT TEXT, DATE TEXT,
  NAMEOFCONTRACTOR TEXT, SDAMOUNT INTEGER, REVISEDAMT INTEGER, REMARKS TEXT, UNITCODE INTEGER,
  UnitName TEXT, UserName TEXT, Released INTEGER DEFAULT 0);
CREATE TABLE Transactions (SRNO INTEGER, AMOUNT INTEGER, REVISEDAMT INTEGER, TransactionDate TEXT,
  UserName TEXT);
"""
MONTHLY = ("SRNO, YEAR, CONTRACTAGREEMENT, DATE, NAMEOFCONTRACTOR, SDAMOUNT, REVISEDAMT, REMARKS, "
           "UNITCODE, UnitName")
REPORTS = {
    "LoginLog": "SELECT UserName, FullName, LoginTime FROM LoginLog ORDER BY rowid",
    "ReleasedSDList": f"SELECT {MONTHLY} FROM SDDetail WHERE Released = 1 ORDER BY UNITCODE, SRNO",
    "UpdateSDList": "SELECT t.SRNO, d.CONTRACTAGREEMENT, d.NAMEOFCONTRACTOR, t.AMOUNT, t.REVISEDAMT,"
                    " t.TransactionDate, t.UserName FROM Transactions t JOIN SDDetail d"
                    " ON d.SRNO = t.SRNO ORDER BY t.rowid",
    "AllDeductionList": f"SELECT {MONTHLY} FROM SDDetail WHERE Released = 0 ORDER BY UNITCODE, SRNO",
    "DyWiseDeductionList": f"SELECT {MONTHLY}, UserName FROM SDDetail WHERE Released = 0"
                           " ORDER BY UserName, UNITCODE, SRNO",
    "SDMonthly": f"SELECT {MONTHLY} FROM SDDetail WHERE substr(DATE, 1, 7) = printf('%04d-%02d', :Year, :Month)"
                 " ORDER BY SRNO",
    "SDYearly": f"SELECT {MONTHLY} FROM SDDetail WHERE YEAR = :Year ORDER BY SRNO",
    "SummeryUnitWise": "SELECT UNITCODE, max(UnitName) AS UnitName, sum(SDAMOUNT) AS SDAMOUNT,"
                       " sum(REVISEDAMT) AS REVISEDAMT FROM SDDetail GROUP BY UNITCODE ORDER BY UNITCODE",
    "SummeryYearWise": "SELECT YEAR, sum(SDAMOUNT) AS SDAMOUNT, sum(REVISEDAMT) AS REVISEDAMT"
                       " FROM SDDetail GROUP BY YEAR ORDER BY YEAR",
}


def now():
    return datetime.now().strftime("%Y-%m-%d %H:%M:%S")


def core_query(db, f):
    action = f.get("insData")
    if action == "SDDetail":
        amount = int(f["SDAMOUNT"])
        cur = db.execute(
            "INSERT INTO SDDetail (YEAR, CONTRACTAGREEMENT, DATE, NAMEOFCONTRACTOR, SDAMOUNT, REVISEDAMT,"
            " REMARKS, UNITCODE, UnitName, UserName) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
            (f["YEAR"], f["CONTRACTAGREEMENT"], f["DATE"], f["NAMEOFCONTRACTOR"], amount, amount,
             f.get("REMARKS", ""), int(f["UNITCODE"]), f["UnitName"], f["UserName"]))
        return f"Saved as Sr No {cur.lastrowid}"
    if action == "Transaction":
        srno, amount = int(f["SRNO"]), int(f["AMOUNT"])
        row = db.execute("SELECT REVISEDAMT FROM SDDetail WHERE SRNO = ? AND Released = 0", (srno,)).fetchone()
        if row is None:
            return f"Refused: no open record with Sr No {srno}"
        if amount <= 0 or amount > row[0]:
            return f"Refused: the amount must be above 0 and at most {row[0]}"
        db.execute("UPDATE SDDetail SET REVISEDAMT = ? WHERE SRNO = ?", (row[0] - amount, srno))
        db.execute("INSERT INTO Transactions VALUES (?, ?, ?, ?, ?)",
                   (srno, amount, row[0] - amount, now(), f["UserName"]))
        return f"Saved: Sr No {srno} revised amount is now {row[0] - amount}"
    if action == "MoveReleased":
        cur = db.execute("UPDATE SDDetail SET Released = 1 WHERE REVISEDAMT = 0 AND Released = 0")
        return f"Records shifted as released: {cur.rowcount}"
    if action == "ChangePassword":
        cur = db.execute("UPDATE Users SET Password = ? WHERE UserName = ? AND Password = ?",
                         (f["NewPassword"], f["UserName"], f["Password"]))
        return "Password changed" if cur.rowcount else "Refused: the old password is wrong"
    return f"Refused: unknown action {action}"


def report(db, f):
    name = f.get("ReportName")
    if name == "Login":
        rows = db.execute("SELECT UserName, FullName, UserType FROM Users WHERE UserName = ? AND Password = ?",
                          (f.get("UserName"), f.get("Password")))
        cols, rows = [d[0] for d in rows.description], rows.fetchall()
        if rows:
            db.execute("INSERT INTO LoginLog VALUES (?, ?, ?)", (rows[0][0], rows[0][1], now()))
    else:
        cur = db.execute(REPORTS[name], {"Year": f.get("Year"), "Month": f.get("Month")})
        cols, rows = [d[0] for d in cur.description], cur.fetchall()
    if not rows:
        return "<NewDataSet />"
    return "<NewDataSet>" + "".join(
        "<Table>" + "".join(f"<{c}>{escape(str(v))}</{c}>" for c, v in zip(cols, row) if v is not None) + "</Table>"
        for row in rows) + "</NewDataSet>"


class Handler(BaseHTTPRequestHandler):
    def do_POST(self):
        body = self.rfile.read(int(self.headers.get("Content-Length", 0))).decode("utf-8")
        fields = dict(parse_qsl(body, keep_blank_values=True))
        page = self.path.strip("/")
        with sqlite3.connect(self.server.database) as db:
            try:
                answer = {"CoreQuery": core_query, "Report": report}[page](db, fields)
            except (KeyError, ValueError) as error:
                db.rollback()
                answer = f"Error: {error!r}"
        data = answer.encode("utf-8")
        self.send_response(200)
        self.send_header("Content-Type", "text/plain; charset=utf-8")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)


def main():
    port, database = int(sys.argv[1]), sys.argv[2]
    if not os.path.exists(database):
        with sqlite3.connect(database) as db, open(os.path.join(os.path.dirname(__file__), "users.csv")) as users:
            db.executescript(SCHEMA)
            db.executemany("INSERT INTO Users VALUES (:UserName, :Password, :FullName, :UserType)",
                           csv.DictReader(users))
    server = ThreadingHTTPServer(("127.0.0.1", port), Handler)
    server.database = database
    print(f"site on http://127.0.0.1:{port}/", flush=True)
    server.serve_forever()


if __name__ == "__main__":
    main()

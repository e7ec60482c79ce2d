#!/usr/bin/env python3
# Synthetic weather-file generator for LESASSIST (NOT measured data).
# Writes the files frmCheckYN picks for a standard year (weatherdata\<site>\<NAME>standard*.txt)
# in the layout weather.Weather1-12 read: one name line, then 7 lines a day from 1 January to
# 31 December, 365 days (2556 lines): Weather2 reads 29 February only for a leap year of Syurui 2.
# Each day line: 24 hourly values, 3 columns each (cols 1-72), then year(2) month(2) day(2)
# weekday(1) item(1) in cols 73-80. Items: 1 temperature (0.1 C + 500), 2 humidity
# (0.1 g/kg), 3 direct normal and 4 diffuse solar (kcal/m2h), 5 cloud cover (0-10),
# 6 wind direction (0-16), 7 wind speed (0.1 m/s). Values come from smooth sine curves.
# Usage: python3 weathergen.py <src folder>
import math, os, sys

SITES = [  # folder, file, label, mean temp, annual swing, daily swing, latitude
    ("東京", "TOKYOstandard2010.txt", "TOKYO", 16.0, 11.0, 7.0, 35.7),
    ("大阪", "OSAKAstandard2005.txt", "OSAKA", 16.5, 11.5, 7.5, 34.7),
    ("札幌", "SAPPOROstandard2005.txt", "SAPPORO", 9.0, 13.0, 8.0, 43.1),
]
DAYS = [31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31]


def day_lines(year, m, d, doy, t0, ta, td, lat):
    temp, hum, dn, df, cc, wd, ws = ([] for _ in range(7))
    season = -math.cos(2 * math.pi * (doy - 20) / 365)          # -1 winter .. 1 summer
    decl = 23.45 * math.sin(2 * math.pi * (doy - 81) / 365)
    for h in range(24):
        t = t0 + ta * season + td / 2 * math.sin(2 * math.pi * (h - 9) / 24)
        temp.append(round(t * 10) + 500)
        hum.append(round((8 + 6 * season) * 10))
        alt = math.sin(math.radians(lat)) * math.sin(math.radians(decl)) + \
            math.cos(math.radians(lat)) * math.cos(math.radians(decl)) * math.cos(math.pi * (h - 12) / 12)
        dn.append(max(0, round(700 * alt)) if alt > 0 else 0)
        df.append(max(0, round(120 * alt)) if alt > 0 else 0)
        cc.append(5 + round(3 * math.sin(doy / 7.0)))
        wd.append((doy + h) % 17)
        ws.append(20 + round(15 * abs(math.sin((doy + h) / 5.0))))
    wk = (doy + 4) % 7 + 1
    return ["".join("%3d" % min(999, max(0, v)) for v in vals) + "%02d%02d%02d%d%d" % (year % 100, m, d, wk, item)
            for item, vals in enumerate((temp, hum, dn, df, cc, wd, ws), 1)]


def main(src):
    for folder, name, label, t0, ta, td, lat in SITES:
        year = int(name[-8:-4])
        lines = ["SYNTHETIC TEST DATA (weathergen.py, not measured) %s standard %d" % (label, year)]
        doy = 0
        for m, n in enumerate(DAYS, 1):
            for d in range(1, n + 1):
                doy += 1
                lines += day_lines(year, m, d, doy, t0, ta, td, lat)
        path = os.path.join(src, "weatherdata", folder)
        os.makedirs(path, exist_ok=True)
        with open(os.path.join(path, name), "w", encoding="ascii", newline="\r\n") as f:
            f.write("\n".join(lines) + "\n")


if __name__ == "__main__":
    main(sys.argv[1] if len(sys.argv) > 1 else os.path.join(os.path.dirname(__file__), "..", "..", "src"))

#!/usr/bin/env python3
"""Stand-in for TopigeonDownloader, the program that fetches a fancier's clockings from the
Topigeon service (not reachable here). It reads TopigeonInfo.xml (token, date from, date to)
from the documents folder given as its argument and writes TopigeonDownload.d00 there, from its
own data: the JSON file named by TOPIGEON_DATA, {token: [clocking, ...]}, each clocking with
race_nr, start_time, ring_year, ring_letters, ring_nr, color, sex, arrival, clock_variation,
fancier and clock_time_pigeon. Only the token's clockings that arrived between the dates go out."""
import json, os, sys
import xml.etree.ElementTree as ET

docs = sys.argv[1]
info = ET.parse(os.path.join(docs, "TopigeonInfo.xml")).getroot().find("TopigeonClock")
token, date_from, date_to = (info.findtext(k) for k in ("FancierToken", "DateFrom", "DateTo"))
path = os.environ.get("TOPIGEON_DATA", "")
data = json.load(open(path)) if os.path.isfile(path) else {}
records = [
    '{"race_nr":"%(race_nr)s";"start_time":"%(start_time)s","ringyear":"%(ring_year)s",'
    '"ring_letters":"%(ring_letters)s","ring_nr":"%(ring_nr)s","color":"%(color)s","sex":"%(sex)s",'
    '"arrival":"%(arrival)s","clockvariation":"%(clock_variation)s","fancierfullname":"%(fancier)s",'
    '"clocktime_pigeon":"%(clock_time_pigeon)s"}' % c
    for c in data.get(token, []) if date_from <= c["arrival"][:10] <= date_to]
with open(os.path.join(docs, "TopigeonDownload.d00"), "w") as out:
    out.write('{"pigeons":[' + ",".join(records) + "]}")

#!/usr/bin/env python3
"""Stand-in for TopigeonManager, the program that reads a Topigeon clock (a device that cannot
be attached here). It writes TopigeonClockDownload.xml into the documents folder given as its
argument, from the clock data the user gives it: the file named by TOPIGEON_MANAGER_DATA."""
import os, shutil, sys

data = os.environ.get("TOPIGEON_MANAGER_DATA", "")
if os.path.isfile(data):
    shutil.copyfile(data, os.path.join(sys.argv[1], "TopigeonClockDownload.xml"))

#!/usr/bin/env python3
"""Stand-in for EclockDownloader, the program that downloads a Benzing clock (a device that
cannot be attached here). It writes ClockDownload.d00 into the documents folder given as its
argument, from the clock data the user gives it: the file named by ECLOCK_DATA."""
import os, shutil, sys

data = os.environ.get("ECLOCK_DATA", "")
if os.path.isfile(data):
    shutil.copyfile(data, os.path.join(sys.argv[1], "ClockDownload.d00"))

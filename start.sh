#!/bin/bash
# Builds the program and starts it under Mono from the working folder run/, which holds the settings
# file C:\hmi_libnodave\libnodave.ini (C:/hmi_libnodave/libnodave.ini under MONO_IOMAP=all), copied
# from src/libnodave.ini when missing, and the PLC stand-in plc/127.0.0.1 (zero-filled areas when missing).
set -e
cd "$(dirname "$0")"
dotnet build src -nologo -v q
mkdir -p run/C:/hmi_libnodave run/plc/127.0.0.1
[ -f run/C:/hmi_libnodave/libnodave.ini ] || cp src/libnodave.ini run/C:/hmi_libnodave/
cd run
[ -f plc/127.0.0.1/DB40 ] || truncate -s 36120 plc/127.0.0.1/DB40
[ -f plc/127.0.0.1/DB200 ] || truncate -s 34 plc/127.0.0.1/DB200
[ -f plc/127.0.0.1/M ] || truncate -s 256 plc/127.0.0.1/M
MONO_IOMAP=all exec mono ../src/bin/Debug/net48/hmi20170099vb.exe

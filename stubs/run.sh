#!/usr/bin/env bash
# Starts the program on the current display with MariaDB, the sample rows and the device
# stand-in on /dev/ttyUSB0 (see stubs/up.sh).
source "$(dirname "$0")/up.sh"
mono "$top/src/bin/Debug/net48/ProductManager.exe"

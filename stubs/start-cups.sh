#!/usr/bin/env bash
# Starts the CUPS print server (with its default PDF printer, set up by setup.sh) unless it runs.
lpstat -r 2>/dev/null | grep -q "is running" || { cupsd; for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.1; done; }

#!/bin/sh
# Stand-in for the host controller (PIC) erase script, not part of ModConfig: Erase host runs it
# from the working folder; this one only says so and ends.
echo "PIC Erase stand-in: host controller asked to be erased${*:+ with: $*}"

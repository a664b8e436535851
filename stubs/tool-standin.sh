#!/bin/sh
# Stand-in for the outside tools that Pro Pack V3 starts from files/ beside the program
# (chrome.exe, HSQL.exe, nplus.exe, vb_web.exe), which are not in this repository.
# Copied there under each of those names, it writes the name it was started as and its
# arguments as one line to standard output, appends the same line to launched.log in its
# own folder, and ends.
echo "$(basename "$0")" "$@" | tee -a "$(dirname "$0")/launched.log"

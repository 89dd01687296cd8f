#!/bin/sh
# Stand-in for the network repair batch file (cmd_internet.bat), which is not part of this project: logs its name and arguments to launched.log.
echo "$(basename "$0") $*" >> launched.log

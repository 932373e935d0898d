#!/bin/sh
# Stand-in for the outside programs that SnapSuite 2009 starts (MediaBurn, SmartBrowse, the
# uninstaller, shutdown, the web browser and the SystemCare tools). Each of them is a symlink to
# this script at the path the code names; it does nothing but append the path it was started as
# and its arguments to started.log in the current folder.
echo "$0 $*" >> started.log
